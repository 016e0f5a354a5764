<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChooseFlashDeviceForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChooseFlashDeviceForm))
        Me.gbActivation = New System.Windows.Forms.GroupBox
        Me.DriveList = New System.Windows.Forms.ListBox
        Me.lblActivationInstructions = New System.Windows.Forms.Label
        Me.FlashChosenOkButton = New System.Windows.Forms.Button
        Me.FlashChosenCancelButton = New System.Windows.Forms.Button
        Me.gbActivation.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbActivation
        '
        Me.gbActivation.Controls.Add(Me.DriveList)
        Me.gbActivation.Controls.Add(Me.lblActivationInstructions)
        Me.gbActivation.Location = New System.Drawing.Point(12, 27)
        Me.gbActivation.Name = "gbActivation"
        Me.gbActivation.Size = New System.Drawing.Size(330, 209)
        Me.gbActivation.TabIndex = 14
        Me.gbActivation.TabStop = False
        Me.gbActivation.Text = "Choose Flash Device"
        '
        'DriveList
        '
        Me.DriveList.FormattingEnabled = True
        Me.DriveList.Location = New System.Drawing.Point(11, 63)
        Me.DriveList.Name = "DriveList"
        Me.DriveList.Size = New System.Drawing.Size(305, 134)
        Me.DriveList.TabIndex = 14
        '
        'lblActivationInstructions
        '
        Me.lblActivationInstructions.Location = New System.Drawing.Point(8, 25)
        Me.lblActivationInstructions.Name = "lblActivationInstructions"
        Me.lblActivationInstructions.Size = New System.Drawing.Size(316, 26)
        Me.lblActivationInstructions.TabIndex = 13
        Me.lblActivationInstructions.Text = "Multiple suitable flash devices are connected.  Please select the one you'd like " & _
            "to use and hit the Ok button below."
        '
        'FlashChosenOkButton
        '
        Me.FlashChosenOkButton.Location = New System.Drawing.Point(60, 261)
        Me.FlashChosenOkButton.Name = "FlashChosenOkButton"
        Me.FlashChosenOkButton.Size = New System.Drawing.Size(112, 25)
        Me.FlashChosenOkButton.TabIndex = 15
        Me.FlashChosenOkButton.Text = "Ok"
        Me.FlashChosenOkButton.UseVisualStyleBackColor = True
        '
        'FlashChosenCancelButton
        '
        Me.FlashChosenCancelButton.Location = New System.Drawing.Point(187, 261)
        Me.FlashChosenCancelButton.Name = "FlashChosenCancelButton"
        Me.FlashChosenCancelButton.Size = New System.Drawing.Size(112, 25)
        Me.FlashChosenCancelButton.TabIndex = 16
        Me.FlashChosenCancelButton.Text = "Cancel"
        Me.FlashChosenCancelButton.UseVisualStyleBackColor = True
        '
        'ChooseFlashDeviceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(357, 312)
        Me.Controls.Add(Me.FlashChosenCancelButton)
        Me.Controls.Add(Me.FlashChosenOkButton)
        Me.Controls.Add(Me.gbActivation)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChooseFlashDeviceForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Choose Flash Device"
        Me.gbActivation.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbActivation As System.Windows.Forms.GroupBox
    Friend WithEvents lblActivationInstructions As System.Windows.Forms.Label
    Friend WithEvents FlashChosenOkButton As System.Windows.Forms.Button
    Friend WithEvents FlashChosenCancelButton As System.Windows.Forms.Button
    Friend WithEvents DriveList As System.Windows.Forms.ListBox
End Class
