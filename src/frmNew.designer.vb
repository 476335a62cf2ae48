<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNew
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNew))
        Me.radio2 = New System.Windows.Forms.RadioButton()
        Me.radio1 = New System.Windows.Forms.RadioButton()
        Me.rtbDisplay = New System.Windows.Forms.RichTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.radio3 = New System.Windows.Forms.RadioButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.txtDebugFile = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdOpen = New System.Windows.Forms.Button()
        Me.cboPort = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubmitsupportRequestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tipPort = New System.Windows.Forms.ToolTip(Me.components)
        Me.tipDebugURL = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnDebugFile = New System.Windows.Forms.Button()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tipEnvi = New System.Windows.Forms.ToolTip(Me.components)
        Me.tipClassicG2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tipClassicG1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'radio2
        '
        Me.radio2.AutoSize = True
        Me.radio2.Location = New System.Drawing.Point(15, 172)
        Me.radio2.Name = "radio2"
        Me.radio2.Size = New System.Drawing.Size(162, 17)
        Me.radio2.TabIndex = 34
        Me.radio2.Text = "Classic 2nd Gen (9600 baud)"
        Me.tipClassicG2.SetToolTip(Me.radio2, "The second generation Current Cost Classic uses a 9600 baud rate and includes XML" & _
                " history data.")
        Me.radio2.UseVisualStyleBackColor = True
        '
        'radio1
        '
        Me.radio1.AutoSize = True
        Me.radio1.Checked = True
        Me.radio1.Location = New System.Drawing.Point(15, 91)
        Me.radio1.Name = "radio1"
        Me.radio1.Size = New System.Drawing.Size(156, 17)
        Me.radio1.TabIndex = 33
        Me.radio1.TabStop = True
        Me.radio1.Text = "Envi (CC-128 - 57600 baud)"
        Me.tipEnvi.SetToolTip(Me.radio1, "The Current Cost Envi uses a 57600 baud rate and includes XML history data.")
        Me.radio1.UseVisualStyleBackColor = True
        '
        'rtbDisplay
        '
        Me.rtbDisplay.BackColor = System.Drawing.Color.Black
        Me.rtbDisplay.ForeColor = System.Drawing.Color.Lime
        Me.rtbDisplay.Location = New System.Drawing.Point(7, 19)
        Me.rtbDisplay.Name = "rtbDisplay"
        Me.rtbDisplay.Size = New System.Drawing.Size(543, 312)
        Me.rtbDisplay.TabIndex = 3
        Me.rtbDisplay.Text = ""
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 510)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(519, 13)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "You can write the raw data output from the serial port to a text file for further " & _
            "analysis.  We conveniently name"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(690, 13)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "A terminal style application for Windows users to connect to the Current Cost fam" & _
            "ily of monitors.  Output the incoming raw serial data in a lo-fi style."
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PictureBox4)
        Me.GroupBox4.Controls.Add(Me.radio3)
        Me.GroupBox4.Controls.Add(Me.PictureBox2)
        Me.GroupBox4.Controls.Add(Me.radio2)
        Me.GroupBox4.Controls.Add(Me.radio1)
        Me.GroupBox4.Controls.Add(Me.PictureBox3)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.GroupBox4.Location = New System.Drawing.Point(575, 168)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(178, 295)
        Me.GroupBox4.TabIndex = 51
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select your monitor"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.thumb_classic
        Me.PictureBox4.Location = New System.Drawing.Point(15, 199)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(66, 64)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 50
        Me.PictureBox4.TabStop = False
        Me.tipClassicG1.SetToolTip(Me.PictureBox4, "The first Current Cost monitor uses a 2400 baud rate and does not include XML his" & _
                "tory data.")
        '
        'radio3
        '
        Me.radio3.AutoSize = True
        Me.radio3.Location = New System.Drawing.Point(15, 266)
        Me.radio3.Name = "radio3"
        Me.radio3.Size = New System.Drawing.Size(158, 17)
        Me.radio3.TabIndex = 36
        Me.radio3.Text = "Classic 1st Gen (2400 baud)"
        Me.tipClassicG1.SetToolTip(Me.radio3, "The first Current Cost monitor uses a 2400 baud rate and does not include XML his" & _
                "tory data.")
        Me.radio3.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.thumb_classic
        Me.PictureBox2.Location = New System.Drawing.Point(15, 116)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(66, 53)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 31
        Me.PictureBox2.TabStop = False
        Me.tipClassicG2.SetToolTip(Me.PictureBox2, "The second generation Current Cost Classic uses a 9600 baud rate and includes XML " & _
                "history data.")
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.thumb_envi
        Me.PictureBox3.Location = New System.Drawing.Point(9, 24)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(72, 64)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 32
        Me.PictureBox3.TabStop = False
        Me.tipDebugURL.SetToolTip(Me.PictureBox3, "tipDebugURL")
        Me.tipEnvi.SetToolTip(Me.PictureBox3, "The Current Cost Envi uses a 57600 baud rate and includes XML history data.")
        '
        'txtDebugFile
        '
        Me.txtDebugFile.Enabled = False
        Me.txtDebugFile.Location = New System.Drawing.Point(111, 482)
        Me.txtDebugFile.Name = "txtDebugFile"
        Me.txtDebugFile.Size = New System.Drawing.Size(215, 20)
        Me.txtDebugFile.TabIndex = 44
        Me.tipDebugURL.SetToolTip(Me.txtDebugFile, "Select the location of the debug file if you wish to download raw XML.")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 485)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 13)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "Debug file location:"
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.Location = New System.Drawing.Point(-12, 477)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(0, 13)
        Me.lblMsg.TabIndex = 42
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(669, 479)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 23)
        Me.cmdClose.TabIndex = 37
        Me.cmdClose.Text = "Close Port"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rtbDisplay)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 120)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(556, 343)
        Me.GroupBox1.TabIndex = 36
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Serial Port Raw Data"
        '
        'cmdOpen
        '
        Me.cmdOpen.Location = New System.Drawing.Point(581, 479)
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.Size = New System.Drawing.Size(80, 23)
        Me.cmdOpen.TabIndex = 40
        Me.cmdOpen.Text = "Open Port"
        Me.cmdOpen.UseVisualStyleBackColor = True
        '
        'cboPort
        '
        Me.cboPort.FormattingEnabled = True
        Me.cboPort.Location = New System.Drawing.Point(15, 14)
        Me.cboPort.Name = "cboPort"
        Me.cboPort.Size = New System.Drawing.Size(143, 21)
        Me.cboPort.TabIndex = 10
        Me.tipPort.SetToolTip(Me.cboPort, "If a port is not listed, then your data cable is either unplugged or not installe" & _
                "d correctly.")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cboPort)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(575, 120)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(178, 43)
        Me.GroupBox2.TabIndex = 52
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Port"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 526)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 13)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "the file cc_debug.txt."
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(761, 24)
        Me.MenuStrip1.TabIndex = 54
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SubmitsupportRequestToolStripMenuItem, Me.ToolStripSeparator1, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'SubmitsupportRequestToolStripMenuItem
        '
        Me.SubmitsupportRequestToolStripMenuItem.Name = "SubmitsupportRequestToolStripMenuItem"
        Me.SubmitsupportRequestToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.SubmitsupportRequestToolStripMenuItem.Text = "Submit support request"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(195, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'tipPort
        '
        Me.tipPort.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tipPort.ToolTipTitle = "Select the serial port"
        '
        'tipDebugURL
        '
        Me.tipDebugURL.Tag = ""
        Me.tipDebugURL.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tipDebugURL.ToolTipTitle = "Debug file location"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(372, 480)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(28, 23)
        Me.btnClear.TabIndex = 56
        Me.btnClear.Text = "X"
        Me.tipDebugURL.SetToolTip(Me.btnClear, "Clear the debug file location.")
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnDebugFile
        '
        Me.btnDebugFile.Image = CType(resources.GetObject("btnDebugFile.Image"), System.Drawing.Image)
        Me.btnDebugFile.Location = New System.Drawing.Point(339, 480)
        Me.btnDebugFile.Name = "btnDebugFile"
        Me.btnDebugFile.Size = New System.Drawing.Size(30, 23)
        Me.btnDebugFile.TabIndex = 45
        Me.tipDebugURL.SetToolTip(Me.btnDebugFile, "Select the location of the debug file if you wish to download raw XML.")
        Me.btnDebugFile.UseVisualStyleBackColor = True
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Visible = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 556)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(761, 22)
        Me.StatusStrip1.TabIndex = 55
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tipEnvi
        '
        Me.tipEnvi.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tipEnvi.ToolTipTitle = "Current Cost Envi"
        '
        'tipClassicG2
        '
        Me.tipClassicG2.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tipClassicG2.ToolTipTitle = "Current Cost Classic"
        '
        'tipClassicG1
        '
        Me.tipClassicG1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tipClassicG1.ToolTipTitle = "Current Cost Classic"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(14, 26)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(120, 64)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 41
        Me.PictureBox1.TabStop = False
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.SystemColors.Control
        Me.lblVersion.Location = New System.Drawing.Point(4, 561)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(52, 13)
        Me.lblVersion.TabIndex = 57
        Me.lblVersion.Text = "lblVersion"
        '
        'frmNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(761, 578)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.btnDebugFile)
        Me.Controls.Add(Me.txtDebugFile)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdOpen)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmNew"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EVVEREL Terminal"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents radio2 As System.Windows.Forms.RadioButton
    Friend WithEvents radio1 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Private WithEvents rtbDisplay As System.Windows.Forms.RichTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents radio3 As System.Windows.Forms.RadioButton
    Friend WithEvents btnDebugFile As System.Windows.Forms.Button
    Public WithEvents txtDebugFile As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Private WithEvents cmdClose As System.Windows.Forms.Button
    Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents cmdOpen As System.Windows.Forms.Button
    Private WithEvents cboPort As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubmitsupportRequestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tipPort As System.Windows.Forms.ToolTip
    Friend WithEvents tipDebugURL As System.Windows.Forms.ToolTip
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tipEnvi As System.Windows.Forms.ToolTip
    Friend WithEvents tipClassicG2 As System.Windows.Forms.ToolTip
    Friend WithEvents tipClassicG1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents lblVersion As System.Windows.Forms.Label

End Class
