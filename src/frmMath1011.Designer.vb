<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMath1011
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMath1011))
        Me.txtPathDat = New System.Windows.Forms.MaskedTextBox()
        Me.lblSlipHtm = New System.Windows.Forms.Label()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.txtLength = New System.Windows.Forms.MaskedTextBox()
        Me.lblLength = New System.Windows.Forms.Label()
        Me.txtInterval = New System.Windows.Forms.MaskedTextBox()
        Me.lblInterval = New System.Windows.Forms.Label()
        Me.cmdRefHtm = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.ckFah = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'txtPathDat
        '
        Me.txtPathDat.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPathDat.Location = New System.Drawing.Point(4, 20)
        Me.txtPathDat.Name = "txtPathDat"
        Me.txtPathDat.Size = New System.Drawing.Size(473, 20)
        Me.txtPathDat.TabIndex = 1
        '
        'lblSlipHtm
        '
        Me.lblSlipHtm.AutoSize = True
        Me.lblSlipHtm.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSlipHtm.Location = New System.Drawing.Point(5, 5)
        Me.lblSlipHtm.Name = "lblSlipHtm"
        Me.lblSlipHtm.Size = New System.Drawing.Size(108, 13)
        Me.lblSlipHtm.TabIndex = 7
        Me.lblSlipHtm.Text = "TWE.txt Directory"
        '
        'cmdSave
        '
        Me.cmdSave.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(325, 59)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(60, 40)
        Me.cmdSave.TabIndex = 9
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'txtLength
        '
        Me.txtLength.Location = New System.Drawing.Point(5, 65)
        Me.txtLength.Margin = New System.Windows.Forms.Padding(2)
        Me.txtLength.Mask = "99999"
        Me.txtLength.Name = "txtLength"
        Me.txtLength.Size = New System.Drawing.Size(44, 19)
        Me.txtLength.TabIndex = 11
        Me.txtLength.ValidatingType = GetType(Integer)
        '
        'lblLength
        '
        Me.lblLength.AutoSize = True
        Me.lblLength.Location = New System.Drawing.Point(5, 50)
        Me.lblLength.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLength.Name = "lblLength"
        Me.lblLength.Size = New System.Drawing.Size(72, 12)
        Me.lblLength.TabIndex = 12
        Me.lblLength.Text = "Memory [KB]"
        '
        'txtInterval
        '
        Me.txtInterval.Enabled = False
        Me.txtInterval.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtInterval.Location = New System.Drawing.Point(90, 65)
        Me.txtInterval.Margin = New System.Windows.Forms.Padding(2)
        Me.txtInterval.Mask = "99999"
        Me.txtInterval.Name = "txtInterval"
        Me.txtInterval.Size = New System.Drawing.Size(44, 19)
        Me.txtInterval.TabIndex = 13
        Me.txtInterval.ValidatingType = GetType(Integer)
        '
        'lblInterval
        '
        Me.lblInterval.AutoSize = True
        Me.lblInterval.Location = New System.Drawing.Point(90, 50)
        Me.lblInterval.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblInterval.Name = "lblInterval"
        Me.lblInterval.Size = New System.Drawing.Size(70, 12)
        Me.lblInterval.TabIndex = 14
        Me.lblInterval.Text = "Interval [ms]"
        '
        'cmdRefHtm
        '
        Me.cmdRefHtm.Location = New System.Drawing.Point(400, 65)
        Me.cmdRefHtm.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdRefHtm.Name = "cmdRefHtm"
        Me.cmdRefHtm.Size = New System.Drawing.Size(60, 29)
        Me.cmdRefHtm.TabIndex = 15
        Me.cmdRefHtm.Text = "Ref"
        Me.cmdRefHtm.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(250, 64)
        Me.cmdCancel.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(60, 30)
        Me.cmdCancel.TabIndex = 20
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'ckFah
        '
        Me.ckFah.AutoSize = True
        Me.ckFah.Location = New System.Drawing.Point(160, 66)
        Me.ckFah.Name = "ckFah"
        Me.ckFah.Size = New System.Drawing.Size(78, 16)
        Me.ckFah.TabIndex = 21
        Me.ckFah.Text = "Fahrenheit"
        Me.ckFah.UseVisualStyleBackColor = True
        '
        'frmMath1011
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(489, 111)
        Me.Controls.Add(Me.ckFah)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdRefHtm)
        Me.Controls.Add(Me.lblInterval)
        Me.Controls.Add(Me.txtInterval)
        Me.Controls.Add(Me.lblLength)
        Me.Controls.Add(Me.txtLength)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.lblSlipHtm)
        Me.Controls.Add(Me.txtPathDat)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMath1011"
        Me.Text = "Basic"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPathDat As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblSlipHtm As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents txtLength As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblLength As System.Windows.Forms.Label
    Friend WithEvents txtInterval As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblInterval As System.Windows.Forms.Label
    Friend WithEvents cmdRefHtm As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents ckFah As System.Windows.Forms.CheckBox
End Class
