<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActivationWarning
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ActivationWarning))
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnDEMO = New System.Windows.Forms.Button
        Me.btnPurchase = New System.Windows.Forms.Button
        Me.btnEnterCode = New System.Windows.Forms.Button
        Me.lblDemoDaysRemaining = New System.Windows.Forms.Label
        Me.lblDemoWarning = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 142)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(397, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "The Life-Prints End User Application has not been activated."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.lp_logo_new_gif
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Location = New System.Drawing.Point(12, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(376, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(3, 155)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(397, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Please choose how you would like to proceed by clicking"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(3, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(397, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "on one of the buttons shown below."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnDEMO
        '
        Me.btnDEMO.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.btnDEMO.Location = New System.Drawing.Point(101, 193)
        Me.btnDEMO.Name = "btnDEMO"
        Me.btnDEMO.Size = New System.Drawing.Size(184, 24)
        Me.btnDEMO.TabIndex = 7
        Me.btnDEMO.Text = "Open Life-Prints in Trial mode"
        '
        'btnPurchase
        '
        Me.btnPurchase.DialogResult = System.Windows.Forms.DialogResult.Retry
        Me.btnPurchase.Location = New System.Drawing.Point(101, 232)
        Me.btnPurchase.Name = "btnPurchase"
        Me.btnPurchase.Size = New System.Drawing.Size(184, 24)
        Me.btnPurchase.TabIndex = 8
        Me.btnPurchase.Text = "Purchase Activation Code Now"
        '
        'btnEnterCode
        '
        Me.btnEnterCode.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnEnterCode.Location = New System.Drawing.Point(101, 269)
        Me.btnEnterCode.Name = "btnEnterCode"
        Me.btnEnterCode.Size = New System.Drawing.Size(184, 24)
        Me.btnEnterCode.TabIndex = 9
        Me.btnEnterCode.Text = "Enter Activation Code"
        '
        'lblDemoDaysRemaining
        '
        Me.lblDemoDaysRemaining.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDemoDaysRemaining.ForeColor = System.Drawing.Color.Red
        Me.lblDemoDaysRemaining.Location = New System.Drawing.Point(3, 100)
        Me.lblDemoDaysRemaining.Name = "lblDemoDaysRemaining"
        Me.lblDemoDaysRemaining.Size = New System.Drawing.Size(397, 17)
        Me.lblDemoDaysRemaining.TabIndex = 10
        Me.lblDemoDaysRemaining.Text = "There are 30 days remaining in the Free Trial."
        Me.lblDemoDaysRemaining.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDemoWarning
        '
        Me.lblDemoWarning.BackColor = System.Drawing.SystemColors.Control
        Me.lblDemoWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDemoWarning.ForeColor = System.Drawing.Color.Red
        Me.lblDemoWarning.Location = New System.Drawing.Point(0, 117)
        Me.lblDemoWarning.Name = "lblDemoWarning"
        Me.lblDemoWarning.Size = New System.Drawing.Size(400, 17)
        Me.lblDemoWarning.TabIndex = 11
        Me.lblDemoWarning.Text = "Emergency Alerts will not function in the Trial period."
        Me.lblDemoWarning.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ActivationWarning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(397, 308)
        Me.Controls.Add(Me.lblDemoWarning)
        Me.Controls.Add(Me.lblDemoDaysRemaining)
        Me.Controls.Add(Me.btnEnterCode)
        Me.Controls.Add(Me.btnPurchase)
        Me.Controls.Add(Me.btnDEMO)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ActivationWarning"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Activation Warning"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnDEMO As System.Windows.Forms.Button
    Friend WithEvents btnPurchase As System.Windows.Forms.Button
    Friend WithEvents btnEnterCode As System.Windows.Forms.Button
    Friend WithEvents lblDemoDaysRemaining As System.Windows.Forms.Label
    Friend WithEvents lblDemoWarning As System.Windows.Forms.Label
End Class
