<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgressIndicatorControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container
        Me.pbIndicator = New System.Windows.Forms.ProgressBar
        Me.lblProgressMessage = New System.Windows.Forms.Label
        Me.TimerProgress = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'pbIndicator
        '
        Me.pbIndicator.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbIndicator.Location = New System.Drawing.Point(20, 54)
        Me.pbIndicator.Name = "pbIndicator"
        Me.pbIndicator.Size = New System.Drawing.Size(171, 23)
        Me.pbIndicator.TabIndex = 0
        '
        'lblProgressMessage
        '
        Me.lblProgressMessage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblProgressMessage.Location = New System.Drawing.Point(17, 9)
        Me.lblProgressMessage.Name = "lblProgressMessage"
        Me.lblProgressMessage.Size = New System.Drawing.Size(174, 42)
        Me.lblProgressMessage.TabIndex = 1
        Me.lblProgressMessage.Text = "Processing..."
        '
        'ProgressIndicatorControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblProgressMessage)
        Me.Controls.Add(Me.pbIndicator)
        Me.Name = "ProgressIndicatorControl"
        Me.Size = New System.Drawing.Size(215, 100)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pbIndicator As System.Windows.Forms.ProgressBar
    Friend WithEvents lblProgressMessage As System.Windows.Forms.Label
    Friend WithEvents TimerProgress As System.Windows.Forms.Timer

End Class
