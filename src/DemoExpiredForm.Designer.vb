<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DemoExpiredForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DemoExpiredForm))
        Me.picboxLifePrints = New System.Windows.Forms.PictureBox
        Me.lblDemoDaysRemaining = New System.Windows.Forms.Label
        Me.btnEnterCode = New System.Windows.Forms.Button
        Me.btnPurchase = New System.Windows.Forms.Button
        CType(Me.picboxLifePrints, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picboxLifePrints
        '
        Me.picboxLifePrints.BackgroundImage = My.Resources.Resources.lp_logo_new_gif
        Me.picboxLifePrints.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picboxLifePrints.Location = New System.Drawing.Point(12, 12)
        Me.picboxLifePrints.Name = "picboxLifePrints"
        Me.picboxLifePrints.Size = New System.Drawing.Size(268, 76)
        Me.picboxLifePrints.TabIndex = 4
        Me.picboxLifePrints.TabStop = False
        '
        'lblDemoDaysRemaining
        '
        Me.lblDemoDaysRemaining.AutoSize = True
        Me.lblDemoDaysRemaining.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDemoDaysRemaining.ForeColor = System.Drawing.Color.Red
        Me.lblDemoDaysRemaining.Location = New System.Drawing.Point(22, 101)
        Me.lblDemoDaysRemaining.Name = "lblDemoDaysRemaining"
        Me.lblDemoDaysRemaining.Size = New System.Drawing.Size(249, 17)
        Me.lblDemoDaysRemaining.TabIndex = 11
        Me.lblDemoDaysRemaining.Text = "Your free 30 day trial has ended."
        Me.lblDemoDaysRemaining.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnEnterCode
        '
        Me.btnEnterCode.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnEnterCode.Location = New System.Drawing.Point(57, 171)
        Me.btnEnterCode.Name = "btnEnterCode"
        Me.btnEnterCode.Size = New System.Drawing.Size(184, 24)
        Me.btnEnterCode.TabIndex = 13
        Me.btnEnterCode.Text = "Enter Activation Code"
        '
        'btnPurchase
        '
        Me.btnPurchase.Location = New System.Drawing.Point(57, 130)
        Me.btnPurchase.Name = "btnPurchase"
        Me.btnPurchase.Size = New System.Drawing.Size(184, 24)
        Me.btnPurchase.TabIndex = 12
        Me.btnPurchase.Text = "Purchase Activation Code Now"
        '
        'DemoExpiredForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 212)
        Me.Controls.Add(Me.btnEnterCode)
        Me.Controls.Add(Me.btnPurchase)
        Me.Controls.Add(Me.lblDemoDaysRemaining)
        Me.Controls.Add(Me.picboxLifePrints)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DemoExpiredForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Trial Expired"
        CType(Me.picboxLifePrints, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picboxLifePrints As System.Windows.Forms.PictureBox
    Friend WithEvents lblDemoDaysRemaining As System.Windows.Forms.Label
    Friend WithEvents btnEnterCode As System.Windows.Forms.Button
    Friend WithEvents btnPurchase As System.Windows.Forms.Button
End Class
