<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form9))
        Me.lblManual = New System.Windows.Forms.Label()
        Me.lnklblManual = New System.Windows.Forms.LinkLabel()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblManual
        '
        Me.lblManual.AutoSize = True
        Me.lblManual.Location = New System.Drawing.Point(12, 24)
        Me.lblManual.Name = "lblManual"
        Me.lblManual.Size = New System.Drawing.Size(245, 12)
        Me.lblManual.TabIndex = 0
        Me.lblManual.Text = "My site manual-site.example shows Slip21 on-line manual."
        '
        'lnklblManual
        '
        Me.lnklblManual.AutoSize = True
        Me.lnklblManual.Location = New System.Drawing.Point(12, 44)
        Me.lnklblManual.Name = "lnklblManual"
        Me.lnklblManual.Size = New System.Drawing.Size(56, 12)
        Me.lnklblManual.TabIndex = 1
        Me.lnklblManual.TabStop = True
        Me.lnklblManual.Text = "manual-site.example/"
        '
        'cmdClose
        '
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Location = New System.Drawing.Point(154, 85)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 38)
        Me.cmdClose.TabIndex = 4
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'Form9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 162)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lnklblManual)
        Me.Controls.Add(Me.lblManual)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form9"
        Me.Text = "Form9"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblManual As System.Windows.Forms.Label
    Friend WithEvents lnklblManual As System.Windows.Forms.LinkLabel
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
