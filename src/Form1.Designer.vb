<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.msSerial = New System.IO.Ports.SerialPort(Me.components)
        Me.msSerialZ = New System.IO.Ports.SerialPort(Me.components)
        Me.tmrClock = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuMeasure = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuWireless = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuBasic = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuMail = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuOffset = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuManual = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblStartTime = New System.Windows.Forms.Label()
        Me.fraShow = New System.Windows.Forms.GroupBox()
        Me.cmdShow = New System.Windows.Forms.Button()
        Me.txtSlip = New System.Windows.Forms.TextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tlbDevice = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tlbAlarm = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1.SuspendLayout()
        Me.fraShow.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.MenuMeasure, Me.MenuWireless, Me.MenuSetup, Me.MenuDelete, Me.MenuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(584, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Text = "File"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Text = "Exit"
        '
        'MenuMeasure
        '
        Me.MenuMeasure.Name = "MenuMeasure"
        Me.MenuMeasure.Text = "Measure"
        '
        'MenuWireless
        '
        Me.MenuWireless.Name = "MenuWireless"
        Me.MenuWireless.Text = "Wireless"
        '
        'MenuSetup
        '
        Me.MenuSetup.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuBasic, Me.MenuMail, Me.MenuOffset})
        Me.MenuSetup.Name = "MenuSetup"
        Me.MenuSetup.Text = "Setup"
        '
        'MenuBasic
        '
        Me.MenuBasic.Name = "MenuBasic"
        Me.MenuBasic.Text = "Basic"
        '
        'MenuMail
        '
        Me.MenuMail.Name = "MenuMail"
        Me.MenuMail.Text = "Mail"
        '
        'MenuOffset
        '
        Me.MenuOffset.Name = "MenuOffset"
        Me.MenuOffset.Text = "Offset"
        '
        'MenuDelete
        '
        Me.MenuDelete.Name = "MenuDelete"
        Me.MenuDelete.Text = "Delete"
        '
        'MenuHelp
        '
        Me.MenuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuAbout, Me.MenuManual})
        Me.MenuHelp.Name = "MenuHelp"
        Me.MenuHelp.Text = "Help"
        '
        'MenuAbout
        '
        Me.MenuAbout.Name = "MenuAbout"
        Me.MenuAbout.Text = "About"
        '
        'MenuManual
        '
        Me.MenuManual.Name = "MenuManual"
        Me.MenuManual.Text = "Manual"
        '
        'lblStartTime
        '
        Me.lblStartTime.AutoSize = True
        Me.lblStartTime.Location = New System.Drawing.Point(10, 32)
        Me.lblStartTime.Name = "lblStartTime"
        Me.lblStartTime.Size = New System.Drawing.Size(0, 12)
        Me.lblStartTime.TabIndex = 1
        '
        'fraShow
        '
        Me.fraShow.Controls.Add(Me.cmdShow)
        Me.fraShow.Location = New System.Drawing.Point(480, 27)
        Me.fraShow.Name = "fraShow"
        Me.fraShow.Size = New System.Drawing.Size(95, 50)
        Me.fraShow.TabIndex = 2
        Me.fraShow.TabStop = False
        Me.fraShow.Text = "Show"
        '
        'cmdShow
        '
        Me.cmdShow.Location = New System.Drawing.Point(10, 17)
        Me.cmdShow.Name = "cmdShow"
        Me.cmdShow.Size = New System.Drawing.Size(75, 25)
        Me.cmdShow.TabIndex = 0
        Me.cmdShow.Text = "Graph"
        Me.cmdShow.UseVisualStyleBackColor = True
        '
        'txtSlip
        '
        Me.txtSlip.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSlip.Location = New System.Drawing.Point(10, 85)
        Me.txtSlip.Multiline = True
        Me.txtSlip.Name = "txtSlip"
        Me.txtSlip.ReadOnly = True
        Me.txtSlip.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtSlip.Size = New System.Drawing.Size(565, 250)
        Me.txtSlip.TabIndex = 3
        Me.txtSlip.WordWrap = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbDevice, Me.tlbAlarm})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 340)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(584, 22)
        Me.StatusStrip1.TabIndex = 4
        '
        'tlbDevice
        '
        Me.tlbDevice.Name = "tlbDevice"
        Me.tlbDevice.Text = "TWEs:"
        '
        'tlbAlarm
        '
        Me.tlbAlarm.Name = "tlbAlarm"
        Me.tlbAlarm.Text = "Alarm"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 362)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.txtSlip)
        Me.Controls.Add(Me.fraShow)
        Me.Controls.Add(Me.lblStartTime)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Slip21"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.fraShow.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents msSerial As System.IO.Ports.SerialPort
    Friend WithEvents msSerialZ As System.IO.Ports.SerialPort
    Friend WithEvents tmrClock As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuMeasure As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuWireless As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuBasic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuMail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuOffset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuManual As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblStartTime As System.Windows.Forms.Label
    Friend WithEvents fraShow As System.Windows.Forms.GroupBox
    Friend WithEvents cmdShow As System.Windows.Forms.Button
    Friend WithEvents txtSlip As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tlbDevice As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tlbAlarm As System.Windows.Forms.ToolStripStatusLabel
End Class
