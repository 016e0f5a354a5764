<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FamilyHistoryControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyHistoryControl))
        Me.lblFamilyHistoryHeader = New System.Windows.Forms.Label
        Me.chkMotherDiabetes = New System.Windows.Forms.CheckBox
        Me.chkMotherHeart = New System.Windows.Forms.CheckBox
        Me.chkMotherCancer = New System.Windows.Forms.CheckBox
        Me.chkMotherKidney = New System.Windows.Forms.CheckBox
        Me.chkMotherBack = New System.Windows.Forms.CheckBox
        Me.chkMotherOther = New System.Windows.Forms.CheckBox
        Me.lblDiabetes = New System.Windows.Forms.Label
        Me.lblHeart = New System.Windows.Forms.Label
        Me.lblKidney = New System.Windows.Forms.Label
        Me.lblCancer = New System.Windows.Forms.Label
        Me.lblBack = New System.Windows.Forms.Label
        Me.lblOther = New System.Windows.Forms.Label
        Me.txtMotherOtherConditions = New System.Windows.Forms.TextBox
        Me.lblMother = New System.Windows.Forms.Label
        Me.lblFather = New System.Windows.Forms.Label
        Me.lblBrother = New System.Windows.Forms.Label
        Me.lblSister = New System.Windows.Forms.Label
        Me.txtFatherOtherConditions = New System.Windows.Forms.TextBox
        Me.chkFatherOther = New System.Windows.Forms.CheckBox
        Me.chkFatherBack = New System.Windows.Forms.CheckBox
        Me.chkFatherKidney = New System.Windows.Forms.CheckBox
        Me.chkFatherCancer = New System.Windows.Forms.CheckBox
        Me.chkFatherHeart = New System.Windows.Forms.CheckBox
        Me.chkFatherDiabetes = New System.Windows.Forms.CheckBox
        Me.txtBrotherOtherConditions = New System.Windows.Forms.TextBox
        Me.chkBrotherOther = New System.Windows.Forms.CheckBox
        Me.chkBrotherBack = New System.Windows.Forms.CheckBox
        Me.chkBrotherKidney = New System.Windows.Forms.CheckBox
        Me.chkBrotherCancer = New System.Windows.Forms.CheckBox
        Me.chkBrotherHeart = New System.Windows.Forms.CheckBox
        Me.chkBrotherDiabetes = New System.Windows.Forms.CheckBox
        Me.txtSisterOtherConditions = New System.Windows.Forms.TextBox
        Me.chkSisterOther = New System.Windows.Forms.CheckBox
        Me.chkSisterBack = New System.Windows.Forms.CheckBox
        Me.chkSisterKidney = New System.Windows.Forms.CheckBox
        Me.chkSisterCancer = New System.Windows.Forms.CheckBox
        Me.chkSisterHeart = New System.Windows.Forms.CheckBox
        Me.chkSisterDiabetes = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'lblFamilyHistoryHeader
        '
        Me.lblFamilyHistoryHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblFamilyHistoryHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFamilyHistoryHeader.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblFamilyHistoryHeader.Image = CType(resources.GetObject("lblFamilyHistoryHeader.Image"), System.Drawing.Image)
        Me.lblFamilyHistoryHeader.Location = New System.Drawing.Point(15, 0)
        Me.lblFamilyHistoryHeader.Name = "lblFamilyHistoryHeader"
        Me.lblFamilyHistoryHeader.Size = New System.Drawing.Size(549, 30)
        Me.lblFamilyHistoryHeader.TabIndex = 0
        Me.lblFamilyHistoryHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkMotherDiabetes
        '
        Me.chkMotherDiabetes.AutoSize = True
        Me.chkMotherDiabetes.Location = New System.Drawing.Point(88, 72)
        Me.chkMotherDiabetes.Name = "chkMotherDiabetes"
        Me.chkMotherDiabetes.Size = New System.Drawing.Size(15, 14)
        Me.chkMotherDiabetes.TabIndex = 1
        Me.chkMotherDiabetes.UseVisualStyleBackColor = True
        '
        'chkMotherHeart
        '
        Me.chkMotherHeart.AutoSize = True
        Me.chkMotherHeart.Location = New System.Drawing.Point(144, 72)
        Me.chkMotherHeart.Name = "chkMotherHeart"
        Me.chkMotherHeart.Size = New System.Drawing.Size(15, 14)
        Me.chkMotherHeart.TabIndex = 2
        Me.chkMotherHeart.UseVisualStyleBackColor = True
        '
        'chkMotherCancer
        '
        Me.chkMotherCancer.AutoSize = True
        Me.chkMotherCancer.Location = New System.Drawing.Point(256, 72)
        Me.chkMotherCancer.Name = "chkMotherCancer"
        Me.chkMotherCancer.Size = New System.Drawing.Size(15, 14)
        Me.chkMotherCancer.TabIndex = 4
        Me.chkMotherCancer.UseVisualStyleBackColor = True
        '
        'chkMotherKidney
        '
        Me.chkMotherKidney.AutoSize = True
        Me.chkMotherKidney.Location = New System.Drawing.Point(200, 72)
        Me.chkMotherKidney.Name = "chkMotherKidney"
        Me.chkMotherKidney.Size = New System.Drawing.Size(15, 14)
        Me.chkMotherKidney.TabIndex = 3
        Me.chkMotherKidney.UseVisualStyleBackColor = True
        '
        'chkMotherBack
        '
        Me.chkMotherBack.AutoSize = True
        Me.chkMotherBack.Location = New System.Drawing.Point(307, 72)
        Me.chkMotherBack.Name = "chkMotherBack"
        Me.chkMotherBack.Size = New System.Drawing.Size(15, 14)
        Me.chkMotherBack.TabIndex = 5
        Me.chkMotherBack.UseVisualStyleBackColor = True
        '
        'chkMotherOther
        '
        Me.chkMotherOther.AutoSize = True
        Me.chkMotherOther.Location = New System.Drawing.Point(369, 72)
        Me.chkMotherOther.Name = "chkMotherOther"
        Me.chkMotherOther.Size = New System.Drawing.Size(15, 14)
        Me.chkMotherOther.TabIndex = 6
        Me.chkMotherOther.UseVisualStyleBackColor = True
        '
        'lblDiabetes
        '
        Me.lblDiabetes.AutoSize = True
        Me.lblDiabetes.Location = New System.Drawing.Point(70, 41)
        Me.lblDiabetes.Name = "lblDiabetes"
        Me.lblDiabetes.Size = New System.Drawing.Size(49, 13)
        Me.lblDiabetes.TabIndex = 0
        Me.lblDiabetes.Text = "Diabetes"
        '
        'lblHeart
        '
        Me.lblHeart.AutoSize = True
        Me.lblHeart.Location = New System.Drawing.Point(135, 41)
        Me.lblHeart.Name = "lblHeart"
        Me.lblHeart.Size = New System.Drawing.Size(33, 13)
        Me.lblHeart.TabIndex = 0
        Me.lblHeart.Text = "Heart"
        '
        'lblKidney
        '
        Me.lblKidney.AutoSize = True
        Me.lblKidney.Location = New System.Drawing.Point(184, 41)
        Me.lblKidney.Name = "lblKidney"
        Me.lblKidney.Size = New System.Drawing.Size(39, 13)
        Me.lblKidney.TabIndex = 0
        Me.lblKidney.Text = "Kidney"
        '
        'lblCancer
        '
        Me.lblCancer.AutoSize = True
        Me.lblCancer.Location = New System.Drawing.Point(239, 41)
        Me.lblCancer.Name = "lblCancer"
        Me.lblCancer.Size = New System.Drawing.Size(41, 13)
        Me.lblCancer.TabIndex = 0
        Me.lblCancer.Text = "Cancer"
        '
        'lblBack
        '
        Me.lblBack.AutoSize = True
        Me.lblBack.Location = New System.Drawing.Point(296, 41)
        Me.lblBack.Name = "lblBack"
        Me.lblBack.Size = New System.Drawing.Size(32, 13)
        Me.lblBack.TabIndex = 0
        Me.lblBack.Text = "Back"
        '
        'lblOther
        '
        Me.lblOther.AutoSize = True
        Me.lblOther.Location = New System.Drawing.Point(426, 41)
        Me.lblOther.Name = "lblOther"
        Me.lblOther.Size = New System.Drawing.Size(85, 13)
        Me.lblOther.TabIndex = 0
        Me.lblOther.Text = "Other Conditions"
        '
        'txtMotherOtherConditions
        '
        Me.txtMotherOtherConditions.Location = New System.Drawing.Point(390, 69)
        Me.txtMotherOtherConditions.MaxLength = 50
        Me.txtMotherOtherConditions.Name = "txtMotherOtherConditions"
        Me.txtMotherOtherConditions.Size = New System.Drawing.Size(169, 20)
        Me.txtMotherOtherConditions.TabIndex = 7
        '
        'lblMother
        '
        Me.lblMother.AutoSize = True
        Me.lblMother.Location = New System.Drawing.Point(3, 72)
        Me.lblMother.Name = "lblMother"
        Me.lblMother.Size = New System.Drawing.Size(40, 13)
        Me.lblMother.TabIndex = 0
        Me.lblMother.Text = "Mother"
        '
        'lblFather
        '
        Me.lblFather.AutoSize = True
        Me.lblFather.Location = New System.Drawing.Point(3, 109)
        Me.lblFather.Name = "lblFather"
        Me.lblFather.Size = New System.Drawing.Size(37, 13)
        Me.lblFather.TabIndex = 0
        Me.lblFather.Text = "Father"
        '
        'lblBrother
        '
        Me.lblBrother.AutoSize = True
        Me.lblBrother.Location = New System.Drawing.Point(3, 145)
        Me.lblBrother.Name = "lblBrother"
        Me.lblBrother.Size = New System.Drawing.Size(52, 13)
        Me.lblBrother.TabIndex = 0
        Me.lblBrother.Text = "Brother(s)"
        '
        'lblSister
        '
        Me.lblSister.AutoSize = True
        Me.lblSister.Location = New System.Drawing.Point(3, 178)
        Me.lblSister.Name = "lblSister"
        Me.lblSister.Size = New System.Drawing.Size(44, 13)
        Me.lblSister.TabIndex = 0
        Me.lblSister.Text = "Sister(s)"
        '
        'txtFatherOtherConditions
        '
        Me.txtFatherOtherConditions.Location = New System.Drawing.Point(390, 105)
        Me.txtFatherOtherConditions.MaxLength = 50
        Me.txtFatherOtherConditions.Name = "txtFatherOtherConditions"
        Me.txtFatherOtherConditions.Size = New System.Drawing.Size(169, 20)
        Me.txtFatherOtherConditions.TabIndex = 14
        '
        'chkFatherOther
        '
        Me.chkFatherOther.AutoSize = True
        Me.chkFatherOther.Location = New System.Drawing.Point(369, 108)
        Me.chkFatherOther.Name = "chkFatherOther"
        Me.chkFatherOther.Size = New System.Drawing.Size(15, 14)
        Me.chkFatherOther.TabIndex = 13
        Me.chkFatherOther.UseVisualStyleBackColor = True
        '
        'chkFatherBack
        '
        Me.chkFatherBack.AutoSize = True
        Me.chkFatherBack.Location = New System.Drawing.Point(307, 108)
        Me.chkFatherBack.Name = "chkFatherBack"
        Me.chkFatherBack.Size = New System.Drawing.Size(15, 14)
        Me.chkFatherBack.TabIndex = 12
        Me.chkFatherBack.UseVisualStyleBackColor = True
        '
        'chkFatherKidney
        '
        Me.chkFatherKidney.AutoSize = True
        Me.chkFatherKidney.Location = New System.Drawing.Point(200, 108)
        Me.chkFatherKidney.Name = "chkFatherKidney"
        Me.chkFatherKidney.Size = New System.Drawing.Size(15, 14)
        Me.chkFatherKidney.TabIndex = 10
        Me.chkFatherKidney.UseVisualStyleBackColor = True
        '
        'chkFatherCancer
        '
        Me.chkFatherCancer.AutoSize = True
        Me.chkFatherCancer.Location = New System.Drawing.Point(256, 108)
        Me.chkFatherCancer.Name = "chkFatherCancer"
        Me.chkFatherCancer.Size = New System.Drawing.Size(15, 14)
        Me.chkFatherCancer.TabIndex = 11
        Me.chkFatherCancer.UseVisualStyleBackColor = True
        '
        'chkFatherHeart
        '
        Me.chkFatherHeart.AutoSize = True
        Me.chkFatherHeart.Location = New System.Drawing.Point(144, 108)
        Me.chkFatherHeart.Name = "chkFatherHeart"
        Me.chkFatherHeart.Size = New System.Drawing.Size(15, 14)
        Me.chkFatherHeart.TabIndex = 9
        Me.chkFatherHeart.UseVisualStyleBackColor = True
        '
        'chkFatherDiabetes
        '
        Me.chkFatherDiabetes.AutoSize = True
        Me.chkFatherDiabetes.Location = New System.Drawing.Point(88, 108)
        Me.chkFatherDiabetes.Name = "chkFatherDiabetes"
        Me.chkFatherDiabetes.Size = New System.Drawing.Size(15, 14)
        Me.chkFatherDiabetes.TabIndex = 8
        Me.chkFatherDiabetes.UseVisualStyleBackColor = True
        '
        'txtBrotherOtherConditions
        '
        Me.txtBrotherOtherConditions.Location = New System.Drawing.Point(390, 141)
        Me.txtBrotherOtherConditions.MaxLength = 50
        Me.txtBrotherOtherConditions.Name = "txtBrotherOtherConditions"
        Me.txtBrotherOtherConditions.Size = New System.Drawing.Size(169, 20)
        Me.txtBrotherOtherConditions.TabIndex = 21
        '
        'chkBrotherOther
        '
        Me.chkBrotherOther.AutoSize = True
        Me.chkBrotherOther.Location = New System.Drawing.Point(369, 144)
        Me.chkBrotherOther.Name = "chkBrotherOther"
        Me.chkBrotherOther.Size = New System.Drawing.Size(15, 14)
        Me.chkBrotherOther.TabIndex = 20
        Me.chkBrotherOther.UseVisualStyleBackColor = True
        '
        'chkBrotherBack
        '
        Me.chkBrotherBack.AutoSize = True
        Me.chkBrotherBack.Location = New System.Drawing.Point(307, 144)
        Me.chkBrotherBack.Name = "chkBrotherBack"
        Me.chkBrotherBack.Size = New System.Drawing.Size(15, 14)
        Me.chkBrotherBack.TabIndex = 19
        Me.chkBrotherBack.UseVisualStyleBackColor = True
        '
        'chkBrotherKidney
        '
        Me.chkBrotherKidney.AutoSize = True
        Me.chkBrotherKidney.Location = New System.Drawing.Point(200, 144)
        Me.chkBrotherKidney.Name = "chkBrotherKidney"
        Me.chkBrotherKidney.Size = New System.Drawing.Size(15, 14)
        Me.chkBrotherKidney.TabIndex = 17
        Me.chkBrotherKidney.UseVisualStyleBackColor = True
        '
        'chkBrotherCancer
        '
        Me.chkBrotherCancer.AutoSize = True
        Me.chkBrotherCancer.Location = New System.Drawing.Point(256, 144)
        Me.chkBrotherCancer.Name = "chkBrotherCancer"
        Me.chkBrotherCancer.Size = New System.Drawing.Size(15, 14)
        Me.chkBrotherCancer.TabIndex = 18
        Me.chkBrotherCancer.UseVisualStyleBackColor = True
        '
        'chkBrotherHeart
        '
        Me.chkBrotherHeart.AutoSize = True
        Me.chkBrotherHeart.Location = New System.Drawing.Point(144, 144)
        Me.chkBrotherHeart.Name = "chkBrotherHeart"
        Me.chkBrotherHeart.Size = New System.Drawing.Size(15, 14)
        Me.chkBrotherHeart.TabIndex = 16
        Me.chkBrotherHeart.UseVisualStyleBackColor = True
        '
        'chkBrotherDiabetes
        '
        Me.chkBrotherDiabetes.AutoSize = True
        Me.chkBrotherDiabetes.Location = New System.Drawing.Point(88, 144)
        Me.chkBrotherDiabetes.Name = "chkBrotherDiabetes"
        Me.chkBrotherDiabetes.Size = New System.Drawing.Size(15, 14)
        Me.chkBrotherDiabetes.TabIndex = 15
        Me.chkBrotherDiabetes.UseVisualStyleBackColor = True
        '
        'txtSisterOtherConditions
        '
        Me.txtSisterOtherConditions.Location = New System.Drawing.Point(390, 175)
        Me.txtSisterOtherConditions.MaxLength = 50
        Me.txtSisterOtherConditions.Name = "txtSisterOtherConditions"
        Me.txtSisterOtherConditions.Size = New System.Drawing.Size(169, 20)
        Me.txtSisterOtherConditions.TabIndex = 28
        '
        'chkSisterOther
        '
        Me.chkSisterOther.AutoSize = True
        Me.chkSisterOther.Location = New System.Drawing.Point(369, 178)
        Me.chkSisterOther.Name = "chkSisterOther"
        Me.chkSisterOther.Size = New System.Drawing.Size(15, 14)
        Me.chkSisterOther.TabIndex = 27
        Me.chkSisterOther.UseVisualStyleBackColor = True
        '
        'chkSisterBack
        '
        Me.chkSisterBack.AutoSize = True
        Me.chkSisterBack.Location = New System.Drawing.Point(307, 178)
        Me.chkSisterBack.Name = "chkSisterBack"
        Me.chkSisterBack.Size = New System.Drawing.Size(15, 14)
        Me.chkSisterBack.TabIndex = 26
        Me.chkSisterBack.UseVisualStyleBackColor = True
        '
        'chkSisterKidney
        '
        Me.chkSisterKidney.AutoSize = True
        Me.chkSisterKidney.Location = New System.Drawing.Point(200, 178)
        Me.chkSisterKidney.Name = "chkSisterKidney"
        Me.chkSisterKidney.Size = New System.Drawing.Size(15, 14)
        Me.chkSisterKidney.TabIndex = 24
        Me.chkSisterKidney.UseVisualStyleBackColor = True
        '
        'chkSisterCancer
        '
        Me.chkSisterCancer.AutoSize = True
        Me.chkSisterCancer.Location = New System.Drawing.Point(256, 178)
        Me.chkSisterCancer.Name = "chkSisterCancer"
        Me.chkSisterCancer.Size = New System.Drawing.Size(15, 14)
        Me.chkSisterCancer.TabIndex = 25
        Me.chkSisterCancer.UseVisualStyleBackColor = True
        '
        'chkSisterHeart
        '
        Me.chkSisterHeart.AutoSize = True
        Me.chkSisterHeart.Location = New System.Drawing.Point(144, 178)
        Me.chkSisterHeart.Name = "chkSisterHeart"
        Me.chkSisterHeart.Size = New System.Drawing.Size(15, 14)
        Me.chkSisterHeart.TabIndex = 23
        Me.chkSisterHeart.UseVisualStyleBackColor = True
        '
        'chkSisterDiabetes
        '
        Me.chkSisterDiabetes.AutoSize = True
        Me.chkSisterDiabetes.Location = New System.Drawing.Point(88, 178)
        Me.chkSisterDiabetes.Name = "chkSisterDiabetes"
        Me.chkSisterDiabetes.Size = New System.Drawing.Size(15, 14)
        Me.chkSisterDiabetes.TabIndex = 22
        Me.chkSisterDiabetes.UseVisualStyleBackColor = True
        '
        'FamilyHistoryControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtSisterOtherConditions)
        Me.Controls.Add(Me.chkSisterOther)
        Me.Controls.Add(Me.chkSisterBack)
        Me.Controls.Add(Me.chkSisterKidney)
        Me.Controls.Add(Me.chkSisterCancer)
        Me.Controls.Add(Me.chkSisterHeart)
        Me.Controls.Add(Me.chkSisterDiabetes)
        Me.Controls.Add(Me.txtBrotherOtherConditions)
        Me.Controls.Add(Me.chkBrotherOther)
        Me.Controls.Add(Me.chkBrotherBack)
        Me.Controls.Add(Me.chkBrotherKidney)
        Me.Controls.Add(Me.chkBrotherCancer)
        Me.Controls.Add(Me.chkBrotherHeart)
        Me.Controls.Add(Me.chkBrotherDiabetes)
        Me.Controls.Add(Me.txtFatherOtherConditions)
        Me.Controls.Add(Me.chkFatherOther)
        Me.Controls.Add(Me.chkFatherBack)
        Me.Controls.Add(Me.chkFatherKidney)
        Me.Controls.Add(Me.chkFatherCancer)
        Me.Controls.Add(Me.chkFatherHeart)
        Me.Controls.Add(Me.chkFatherDiabetes)
        Me.Controls.Add(Me.lblSister)
        Me.Controls.Add(Me.lblBrother)
        Me.Controls.Add(Me.lblFather)
        Me.Controls.Add(Me.lblMother)
        Me.Controls.Add(Me.txtMotherOtherConditions)
        Me.Controls.Add(Me.lblOther)
        Me.Controls.Add(Me.lblBack)
        Me.Controls.Add(Me.lblCancer)
        Me.Controls.Add(Me.lblKidney)
        Me.Controls.Add(Me.lblHeart)
        Me.Controls.Add(Me.lblDiabetes)
        Me.Controls.Add(Me.chkMotherOther)
        Me.Controls.Add(Me.chkMotherBack)
        Me.Controls.Add(Me.chkMotherKidney)
        Me.Controls.Add(Me.chkMotherCancer)
        Me.Controls.Add(Me.chkMotherHeart)
        Me.Controls.Add(Me.chkMotherDiabetes)
        Me.Controls.Add(Me.lblFamilyHistoryHeader)
        Me.Name = "FamilyHistoryControl"
        Me.Size = New System.Drawing.Size(580, 207)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFamilyHistoryHeader As System.Windows.Forms.Label
    Friend WithEvents chkMotherDiabetes As System.Windows.Forms.CheckBox
    Friend WithEvents chkMotherHeart As System.Windows.Forms.CheckBox
    Friend WithEvents chkMotherCancer As System.Windows.Forms.CheckBox
    Friend WithEvents chkMotherKidney As System.Windows.Forms.CheckBox
    Friend WithEvents chkMotherBack As System.Windows.Forms.CheckBox
    Friend WithEvents chkMotherOther As System.Windows.Forms.CheckBox
    Friend WithEvents lblDiabetes As System.Windows.Forms.Label
    Friend WithEvents lblHeart As System.Windows.Forms.Label
    Friend WithEvents lblKidney As System.Windows.Forms.Label
    Friend WithEvents lblCancer As System.Windows.Forms.Label
    Friend WithEvents lblBack As System.Windows.Forms.Label
    Friend WithEvents lblOther As System.Windows.Forms.Label
    Friend WithEvents txtMotherOtherConditions As System.Windows.Forms.TextBox
    Friend WithEvents lblMother As System.Windows.Forms.Label
    Friend WithEvents lblFather As System.Windows.Forms.Label
    Friend WithEvents lblBrother As System.Windows.Forms.Label
    Friend WithEvents lblSister As System.Windows.Forms.Label
    Friend WithEvents txtFatherOtherConditions As System.Windows.Forms.TextBox
    Friend WithEvents chkFatherOther As System.Windows.Forms.CheckBox
    Friend WithEvents chkFatherBack As System.Windows.Forms.CheckBox
    Friend WithEvents chkFatherKidney As System.Windows.Forms.CheckBox
    Friend WithEvents chkFatherCancer As System.Windows.Forms.CheckBox
    Friend WithEvents chkFatherHeart As System.Windows.Forms.CheckBox
    Friend WithEvents chkFatherDiabetes As System.Windows.Forms.CheckBox
    Friend WithEvents txtBrotherOtherConditions As System.Windows.Forms.TextBox
    Friend WithEvents chkBrotherOther As System.Windows.Forms.CheckBox
    Friend WithEvents chkBrotherBack As System.Windows.Forms.CheckBox
    Friend WithEvents chkBrotherKidney As System.Windows.Forms.CheckBox
    Friend WithEvents chkBrotherCancer As System.Windows.Forms.CheckBox
    Friend WithEvents chkBrotherHeart As System.Windows.Forms.CheckBox
    Friend WithEvents chkBrotherDiabetes As System.Windows.Forms.CheckBox
    Friend WithEvents txtSisterOtherConditions As System.Windows.Forms.TextBox
    Friend WithEvents chkSisterOther As System.Windows.Forms.CheckBox
    Friend WithEvents chkSisterBack As System.Windows.Forms.CheckBox
    Friend WithEvents chkSisterKidney As System.Windows.Forms.CheckBox
    Friend WithEvents chkSisterCancer As System.Windows.Forms.CheckBox
    Friend WithEvents chkSisterHeart As System.Windows.Forms.CheckBox
    Friend WithEvents chkSisterDiabetes As System.Windows.Forms.CheckBox

End Class
