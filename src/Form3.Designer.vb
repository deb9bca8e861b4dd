<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.picGraph = New System.Windows.Forms.PictureBox()
        Me.cmdDraw = New System.Windows.Forms.Button()
        CType(Me.picGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picGraph
        '
        Me.picGraph.BackColor = System.Drawing.Color.White
        Me.picGraph.Location = New System.Drawing.Point(10, 10)
        Me.picGraph.Name = "picGraph"
        Me.picGraph.Size = New System.Drawing.Size(560, 300)
        Me.picGraph.TabIndex = 0
        Me.picGraph.TabStop = False
        '
        'cmdDraw
        '
        Me.cmdDraw.Location = New System.Drawing.Point(495, 320)
        Me.cmdDraw.Name = "cmdDraw"
        Me.cmdDraw.Size = New System.Drawing.Size(75, 30)
        Me.cmdDraw.TabIndex = 1
        Me.cmdDraw.Text = "Draw"
        Me.cmdDraw.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 360)
        Me.Controls.Add(Me.cmdDraw)
        Me.Controls.Add(Me.picGraph)
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.Text = "Graph"
        CType(Me.picGraph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picGraph As System.Windows.Forms.PictureBox
    Friend WithEvents cmdDraw As System.Windows.Forms.Button
End Class
