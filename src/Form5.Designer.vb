<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.lblTo = New System.Windows.Forms.Label()
        Me.txtTo = New System.Windows.Forms.TextBox()
        Me.lblFrom = New System.Windows.Forms.Label()
        Me.txtFrom = New System.Windows.Forms.TextBox()
        Me.cmdTransmit = New System.Windows.Forms.Button()
        Me.lblServer = New System.Windows.Forms.Label()
        Me.txtSMTP = New System.Windows.Forms.TextBox()
        Me.lblPort = New System.Windows.Forms.Label()
        Me.lblPass = New System.Windows.Forms.Label()
        Me.mtxPSW = New System.Windows.Forms.MaskedTextBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.mtxPort = New System.Windows.Forms.MaskedTextBox()
        Me.cmdReset = New System.Windows.Forms.Button()
        Me.txtLimit = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Meas1DataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblBat1 = New System.Windows.Forms.Label()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.mtxBat1 = New System.Windows.Forms.MaskedTextBox()
        Me.grpBat = New System.Windows.Forms.GroupBox()
        Me.lblBat2 = New System.Windows.Forms.Label()
        Me.mtxBat2 = New System.Windows.Forms.MaskedTextBox()
        Me.lblBat3 = New System.Windows.Forms.Label()
        Me.mtxBat3 = New System.Windows.Forms.MaskedTextBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Meas1DataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBat.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTo
        '
        Me.lblTo.AutoSize = True
        Me.lblTo.Location = New System.Drawing.Point(10, 5)
        Me.lblTo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(18, 12)
        Me.lblTo.TabIndex = 10
        Me.lblTo.Text = "To"
        '
        'txtTo
        '
        Me.txtTo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTo.Location = New System.Drawing.Point(10, 20)
        Me.txtTo.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTo.Name = "txtTo"
        Me.txtTo.Size = New System.Drawing.Size(200, 26)
        Me.txtTo.TabIndex = 11
        '
        'lblFrom
        '
        Me.lblFrom.AutoSize = True
        Me.lblFrom.Location = New System.Drawing.Point(10, 50)
        Me.lblFrom.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(31, 12)
        Me.lblFrom.TabIndex = 12
        Me.lblFrom.Text = "From"
        '
        'txtFrom
        '
        Me.txtFrom.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFrom.Location = New System.Drawing.Point(10, 65)
        Me.txtFrom.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Size = New System.Drawing.Size(200, 26)
        Me.txtFrom.TabIndex = 13
        '
        'cmdTransmit
        '
        Me.cmdTransmit.Location = New System.Drawing.Point(20, 195)
        Me.cmdTransmit.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdTransmit.Name = "cmdTransmit"
        Me.cmdTransmit.Size = New System.Drawing.Size(75, 35)
        Me.cmdTransmit.TabIndex = 14
        Me.cmdTransmit.Text = "Try" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Transmit"
        Me.cmdTransmit.UseVisualStyleBackColor = True
        '
        'lblServer
        '
        Me.lblServer.AutoSize = True
        Me.lblServer.Location = New System.Drawing.Point(10, 95)
        Me.lblServer.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblServer.Name = "lblServer"
        Me.lblServer.Size = New System.Drawing.Size(72, 12)
        Me.lblServer.TabIndex = 15
        Me.lblServer.Text = "SMTP Server"
        '
        'txtSMTP
        '
        Me.txtSMTP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSMTP.Location = New System.Drawing.Point(10, 110)
        Me.txtSMTP.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSMTP.Name = "txtSMTP"
        Me.txtSMTP.Size = New System.Drawing.Size(128, 22)
        Me.txtSMTP.TabIndex = 16
        Me.txtSMTP.Text = "smtp.gmail.com"
        '
        'lblPort
        '
        Me.lblPort.AutoSize = True
        Me.lblPort.Location = New System.Drawing.Point(150, 95)
        Me.lblPort.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(60, 12)
        Me.lblPort.TabIndex = 17
        Me.lblPort.Text = "SMTP Port"
        '
        'lblPass
        '
        Me.lblPass.AutoSize = True
        Me.lblPass.Location = New System.Drawing.Point(10, 140)
        Me.lblPass.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPass.Name = "lblPass"
        Me.lblPass.Size = New System.Drawing.Size(54, 12)
        Me.lblPass.TabIndex = 19
        Me.lblPass.Text = "Password"
        '
        'mtxPSW
        '
        Me.mtxPSW.Location = New System.Drawing.Point(10, 155)
        Me.mtxPSW.Margin = New System.Windows.Forms.Padding(2)
        Me.mtxPSW.Name = "mtxPSW"
        Me.mtxPSW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.mtxPSW.Size = New System.Drawing.Size(128, 19)
        Me.mtxPSW.TabIndex = 20
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(220, 200)
        Me.cmdOK.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 30)
        Me.cmdOK.TabIndex = 23
        Me.cmdOK.Text = "Save"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'mtxPort
        '
        Me.mtxPort.Location = New System.Drawing.Point(150, 110)
        Me.mtxPort.Margin = New System.Windows.Forms.Padding(2)
        Me.mtxPort.Mask = "99999"
        Me.mtxPort.Name = "mtxPort"
        Me.mtxPort.Size = New System.Drawing.Size(32, 19)
        Me.mtxPort.TabIndex = 24
        Me.mtxPort.ValidatingType = GetType(Integer)
        '
        'cmdReset
        '
        Me.cmdReset.Location = New System.Drawing.Point(110, 195)
        Me.cmdReset.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdReset.Name = "cmdReset"
        Me.cmdReset.Size = New System.Drawing.Size(75, 35)
        Me.cmdReset.TabIndex = 26
        Me.cmdReset.Text = "Reset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Alarm"
        Me.cmdReset.UseVisualStyleBackColor = True
        '
        'txtLimit
        '
        Me.txtLimit.Enabled = False
        Me.txtLimit.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLimit.Location = New System.Drawing.Point(32, 0)
        Me.txtLimit.Multiline = True
        Me.txtLimit.Name = "txtLimit"
        Me.txtLimit.Size = New System.Drawing.Size(113, 64)
        Me.txtLimit.TabIndex = 27
        Me.txtLimit.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Enabled = False
        Me.DataGridView1.Location = New System.Drawing.Point(188, 140)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(35, 43)
        Me.DataGridView1.TabIndex = 28
        Me.DataGridView1.Visible = False
        '
        'lblBat1
        '
        Me.lblBat1.AutoSize = True
        Me.lblBat1.Location = New System.Drawing.Point(10, 20)
        Me.lblBat1.Name = "lblBat1"
        Me.lblBat1.Size = New System.Drawing.Size(18, 12)
        Me.lblBat1.TabIndex = 30
        Me.lblBat1.Text = "E1"
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(310, 200)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 30)
        Me.cmdClose.TabIndex = 31
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'mtxBat1
        '
        Me.mtxBat1.Location = New System.Drawing.Point(10, 35)
        Me.mtxBat1.Mask = "99999"
        Me.mtxBat1.Name = "mtxBat1"
        Me.mtxBat1.Size = New System.Drawing.Size(100, 19)
        Me.mtxBat1.TabIndex = 32
        Me.mtxBat1.Text = "2300"
        Me.mtxBat1.ValidatingType = GetType(Integer)
        '
        'grpBat
        '
        Me.grpBat.Controls.Add(Me.mtxBat3)
        Me.grpBat.Controls.Add(Me.lblBat3)
        Me.grpBat.Controls.Add(Me.mtxBat2)
        Me.grpBat.Controls.Add(Me.txtLimit)
        Me.grpBat.Controls.Add(Me.lblBat2)
        Me.grpBat.Controls.Add(Me.mtxBat1)
        Me.grpBat.Controls.Add(Me.lblBat1)
        Me.grpBat.Location = New System.Drawing.Point(240, 10)
        Me.grpBat.Name = "grpBat"
        Me.grpBat.Size = New System.Drawing.Size(130, 170)
        Me.grpBat.TabIndex = 33
        Me.grpBat.TabStop = False
        Me.grpBat.Text = "BAT Limiter [mV]"
        '
        'lblBat2
        '
        Me.lblBat2.AutoSize = True
        Me.lblBat2.Location = New System.Drawing.Point(10, 70)
        Me.lblBat2.Name = "lblBat2"
        Me.lblBat2.Size = New System.Drawing.Size(18, 12)
        Me.lblBat2.TabIndex = 33
        Me.lblBat2.Text = "E2"
        '
        'mtxBat2
        '
        Me.mtxBat2.Location = New System.Drawing.Point(10, 85)
        Me.mtxBat2.Mask = "99999"
        Me.mtxBat2.Name = "mtxBat2"
        Me.mtxBat2.Size = New System.Drawing.Size(100, 19)
        Me.mtxBat2.TabIndex = 34
        Me.mtxBat2.Text = "2300"
        Me.mtxBat2.ValidatingType = GetType(Integer)
        '
        'lblBat3
        '
        Me.lblBat3.AutoSize = True
        Me.lblBat3.Location = New System.Drawing.Point(10, 120)
        Me.lblBat3.Name = "lblBat3"
        Me.lblBat3.Size = New System.Drawing.Size(18, 12)
        Me.lblBat3.TabIndex = 35
        Me.lblBat3.Text = "E3"
        '
        'mtxBat3
        '
        Me.mtxBat3.Location = New System.Drawing.Point(10, 135)
        Me.mtxBat3.Mask = "99999"
        Me.mtxBat3.Name = "mtxBat3"
        Me.mtxBat3.Size = New System.Drawing.Size(100, 19)
        Me.mtxBat3.TabIndex = 36
        Me.mtxBat3.Text = "2300"
        Me.mtxBat3.ValidatingType = GetType(Integer)
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 241)
        Me.Controls.Add(Me.grpBat)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.cmdReset)
        Me.Controls.Add(Me.mtxPort)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.mtxPSW)
        Me.Controls.Add(Me.lblPass)
        Me.Controls.Add(Me.lblPort)
        Me.Controls.Add(Me.txtSMTP)
        Me.Controls.Add(Me.lblServer)
        Me.Controls.Add(Me.cmdTransmit)
        Me.Controls.Add(Me.txtFrom)
        Me.Controls.Add(Me.lblFrom)
        Me.Controls.Add(Me.txtTo)
        Me.Controls.Add(Me.lblTo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "Form5"
        Me.Text = "Form2"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Meas1DataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBat.ResumeLayout(False)
        Me.grpBat.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents txtTo As System.Windows.Forms.TextBox
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents txtFrom As System.Windows.Forms.TextBox
    Friend WithEvents cmdTransmit As System.Windows.Forms.Button
    Friend WithEvents lblServer As System.Windows.Forms.Label
    Friend WithEvents txtSMTP As System.Windows.Forms.TextBox
    Friend WithEvents lblPort As System.Windows.Forms.Label
    Friend WithEvents lblPass As System.Windows.Forms.Label
    Friend WithEvents mtxPSW As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents mtxPort As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmdReset As System.Windows.Forms.Button
    Friend WithEvents txtLimit As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Meas1DataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblBat1 As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents mtxBat1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents grpBat As System.Windows.Forms.GroupBox
    Friend WithEvents mtxBat3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblBat3 As System.Windows.Forms.Label
    Friend WithEvents mtxBat2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblBat2 As System.Windows.Forms.Label
End Class
