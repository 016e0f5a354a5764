<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ThreadedProgressIndicatorForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ProgressIndicatorControl1 = New BriviRio.ProgressIndicatorControl
        Me.SuspendLayout()
        '
        'ProgressIndicatorControl1
        '
        Me.ProgressIndicatorControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProgressIndicatorControl1.Location = New System.Drawing.Point(0, 0)
        Me.ProgressIndicatorControl1.Name = "ProgressIndicatorControl1"
        Me.ProgressIndicatorControl1.Size = New System.Drawing.Size(215, 100)
        Me.ProgressIndicatorControl1.TabIndex = 0
        '
        'ThreadedProgressIndicatorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(215, 100)
        Me.ControlBox = False
        Me.Controls.Add(Me.ProgressIndicatorControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ThreadedProgressIndicatorForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProgressIndicatorControl1 As BriviRio.ProgressIndicatorControl
End Class
