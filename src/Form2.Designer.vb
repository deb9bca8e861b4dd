<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtZig = New System.Windows.Forms.TextBox()
        Me.lblTWE = New System.Windows.Forms.Label()
        Me.txtZigR = New System.Windows.Forms.TextBox()
        Me.cmdHide = New System.Windows.Forms.Button()
        Me.cmdCOM = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.txtTWE = New System.Windows.Forms.TextBox()
        Me.lblXBee = New System.Windows.Forms.Label()
        Me.cmdRun = New System.Windows.Forms.Button()
        Me.lblBAT = New System.Windows.Forms.Label()
        Me.lblA1 = New System.Windows.Forms.Label()
        Me.lblTemp = New System.Windows.Forms.Label()
        Me.lblLQI = New System.Windows.Forms.Label()
        Me.lblA2 = New System.Windows.Forms.Label()
        Me.lblSN = New System.Windows.Forms.Label()
        Me.lblReceived = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtZig
        '
        Me.txtZig.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZig.Location = New System.Drawing.Point(10, 70)
        Me.txtZig.Margin = New System.Windows.Forms.Padding(2)
        Me.txtZig.Multiline = True
        Me.txtZig.Name = "txtZig"
        Me.txtZig.ReadOnly = True
        Me.txtZig.Size = New System.Drawing.Size(655, 55)
        Me.txtZig.TabIndex = 3
        '
        'lblTWE
        '
        Me.lblTWE.AutoSize = True
        Me.lblTWE.Location = New System.Drawing.Point(560, 135)
        Me.lblTWE.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTWE.Name = "lblTWE"
        Me.lblTWE.Size = New System.Drawing.Size(28, 12)
        Me.lblTWE.TabIndex = 8
        Me.lblTWE.Text = "TWE"
        '
        'txtZigR
        '
        Me.txtZigR.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZigR.Location = New System.Drawing.Point(10, 20)
        Me.txtZigR.Margin = New System.Windows.Forms.Padding(2)
        Me.txtZigR.Multiline = True
        Me.txtZigR.Name = "txtZigR"
        Me.txtZigR.ReadOnly = True
        Me.txtZigR.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtZigR.Size = New System.Drawing.Size(655, 40)
        Me.txtZigR.TabIndex = 9
        '
        'cmdHide
        '
        Me.cmdHide.Location = New System.Drawing.Point(686, 88)
        Me.cmdHide.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdHide.Name = "cmdHide"
        Me.cmdHide.Size = New System.Drawing.Size(50, 34)
        Me.cmdHide.TabIndex = 11
        Me.cmdHide.Text = "Hide"
        Me.cmdHide.UseVisualStyleBackColor = True
        '
        'cmdCOM
        '
        Me.cmdCOM.Location = New System.Drawing.Point(775, 5)
        Me.cmdCOM.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdCOM.Name = "cmdCOM"
        Me.cmdCOM.Size = New System.Drawing.Size(70, 60)
        Me.cmdCOM.TabIndex = 12
        Me.cmdCOM.Text = "XBee" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "COM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Run/Stop"
        Me.cmdCOM.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(785, 75)
        Me.cmdClose.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(50, 50)
        Me.cmdClose.TabIndex = 13
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'txtTWE
        '
        Me.txtTWE.Font = New System.Drawing.Font("Lucida Console", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTWE.Location = New System.Drawing.Point(10, 150)
        Me.txtTWE.Multiline = True
        Me.txtTWE.Name = "txtTWE"
        Me.txtTWE.ReadOnly = True
        Me.txtTWE.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTWE.Size = New System.Drawing.Size(860, 70)
        Me.txtTWE.TabIndex = 14
        '
        'lblXBee
        '
        Me.lblXBee.AutoSize = True
        Me.lblXBee.Location = New System.Drawing.Point(10, 5)
        Me.lblXBee.Name = "lblXBee"
        Me.lblXBee.Size = New System.Drawing.Size(32, 12)
        Me.lblXBee.TabIndex = 15
        Me.lblXBee.Text = "XBee"
        '
        'cmdRun
        '
        Me.cmdRun.Location = New System.Drawing.Point(675, 5)
        Me.cmdRun.Name = "cmdRun"
        Me.cmdRun.Size = New System.Drawing.Size(70, 60)
        Me.cmdRun.TabIndex = 16
        Me.cmdRun.Text = "TWE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "COM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Run/Stop"
        Me.cmdRun.UseVisualStyleBackColor = True
        '
        'lblBAT
        '
        Me.lblBAT.AutoSize = True
        Me.lblBAT.Location = New System.Drawing.Point(130, 135)
        Me.lblBAT.Name = "lblBAT"
        Me.lblBAT.Size = New System.Drawing.Size(28, 12)
        Me.lblBAT.TabIndex = 17
        Me.lblBAT.Text = "BAT"
        '
        'lblA1
        '
        Me.lblA1.AutoSize = True
        Me.lblA1.Location = New System.Drawing.Point(210, 135)
        Me.lblA1.Name = "lblA1"
        Me.lblA1.Size = New System.Drawing.Size(19, 12)
        Me.lblA1.TabIndex = 18
        Me.lblA1.Text = "A1"
        '
        'lblTemp
        '
        Me.lblTemp.AutoSize = True
        Me.lblTemp.Location = New System.Drawing.Point(370, 135)
        Me.lblTemp.Name = "lblTemp"
        Me.lblTemp.Size = New System.Drawing.Size(33, 12)
        Me.lblTemp.TabIndex = 19
        Me.lblTemp.Text = "Temp"
        '
        'lblLQI
        '
        Me.lblLQI.AutoSize = True
        Me.lblLQI.Location = New System.Drawing.Point(10, 135)
        Me.lblLQI.Name = "lblLQI"
        Me.lblLQI.Size = New System.Drawing.Size(22, 12)
        Me.lblLQI.TabIndex = 20
        Me.lblLQI.Text = "LQI"
        '
        'lblA2
        '
        Me.lblA2.AutoSize = True
        Me.lblA2.Location = New System.Drawing.Point(290, 135)
        Me.lblA2.Name = "lblA2"
        Me.lblA2.Size = New System.Drawing.Size(19, 12)
        Me.lblA2.TabIndex = 21
        Me.lblA2.Text = "A2"
        '
        'lblSN
        '
        Me.lblSN.AutoSize = True
        Me.lblSN.Location = New System.Drawing.Point(60, 135)
        Me.lblSN.Name = "lblSN"
        Me.lblSN.Size = New System.Drawing.Size(20, 12)
        Me.lblSN.TabIndex = 22
        Me.lblSN.Text = "SN"
        '
        'lblReceived
        '
        Me.lblReceived.AutoSize = True
        Me.lblReceived.Location = New System.Drawing.Point(450, 135)
        Me.lblReceived.Name = "lblReceived"
        Me.lblReceived.Size = New System.Drawing.Size(52, 12)
        Me.lblReceived.TabIndex = 23
        Me.lblReceived.Text = "Received"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 222)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblReceived)
        Me.Controls.Add(Me.lblSN)
        Me.Controls.Add(Me.lblA2)
        Me.Controls.Add(Me.lblLQI)
        Me.Controls.Add(Me.lblTemp)
        Me.Controls.Add(Me.lblA1)
        Me.Controls.Add(Me.lblBAT)
        Me.Controls.Add(Me.cmdRun)
        Me.Controls.Add(Me.lblXBee)
        Me.Controls.Add(Me.txtTWE)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdCOM)
        Me.Controls.Add(Me.cmdHide)
        Me.Controls.Add(Me.txtZigR)
        Me.Controls.Add(Me.lblTWE)
        Me.Controls.Add(Me.txtZig)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtZig As System.Windows.Forms.TextBox
    Friend WithEvents lblTWE As System.Windows.Forms.Label
    Friend WithEvents txtZigR As System.Windows.Forms.TextBox
    Friend WithEvents cmdHide As System.Windows.Forms.Button
    Friend WithEvents cmdCOM As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents txtTWE As System.Windows.Forms.TextBox
    Friend WithEvents lblXBee As System.Windows.Forms.Label
    Friend WithEvents cmdRun As System.Windows.Forms.Button
    Friend WithEvents lblBAT As System.Windows.Forms.Label
    Friend WithEvents lblA1 As System.Windows.Forms.Label
    Friend WithEvents lblTemp As System.Windows.Forms.Label
    Friend WithEvents lblLQI As System.Windows.Forms.Label
    Friend WithEvents lblA2 As System.Windows.Forms.Label
    Friend WithEvents lblSN As System.Windows.Forms.Label
    Friend WithEvents lblReceived As System.Windows.Forms.Label
End Class
