<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImmunizationRecordsControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImmunizationRecordsControl))
        Me.lblImmunizationRecordsHeader = New System.Windows.Forms.Label
        Me.lblDose = New System.Windows.Forms.Label
        Me.lbl5DateHeader = New System.Windows.Forms.Label
        Me.lbl4DateHeader = New System.Windows.Forms.Label
        Me.lbl3DateHeader = New System.Windows.Forms.Label
        Me.lbl2DateHeader = New System.Windows.Forms.Label
        Me.lbl1DateHeader = New System.Windows.Forms.Label
        Me.lblBoosterDateHeader = New System.Windows.Forms.Label
        Me.lblVaccine = New System.Windows.Forms.Label
        Me.lblPolioHeader = New System.Windows.Forms.Label
        Me.lblDTPHeader = New System.Windows.Forms.Label
        Me.lblMMRHeader = New System.Windows.Forms.Label
        Me.lblHIBHeader = New System.Windows.Forms.Label
        Me.lblHepatitisBHeader = New System.Windows.Forms.Label
        Me.lblHepattisAHeader = New System.Windows.Forms.Label
        Me.lblVaricellaHeader = New System.Windows.Forms.Label
        Me.lblChickPox = New System.Windows.Forms.Label
        Me.lblMMRExplanation = New System.Windows.Forms.Label
        Me.lblDTPInformation = New System.Windows.Forms.Label
        Me.lblHIBDescription = New System.Windows.Forms.Label
        Me.msktxtPolio1Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtPolio5Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtPolio4Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtPolio3Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtPolio2Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtDTP1Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtDTPBoosterDate = New System.Windows.Forms.MaskedTextBox
        Me.msktxtDTP5Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtDTP4Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtDTP3Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtDTP2Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtMMR1Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtMMR2Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtHIB1Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtHIB2Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtHIB3Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtHIB4Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtHepatitisB1Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtHepatitisB2Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtHepatitisB3Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtVaricella1Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtVaricella2Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtHepatitisA1Date = New System.Windows.Forms.MaskedTextBox
        Me.msktxtHepatitisA2Date = New System.Windows.Forms.MaskedTextBox
        Me.lblHepatitisAInformation = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblImmunizationRecordsHeader
        '
        Me.lblImmunizationRecordsHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblImmunizationRecordsHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImmunizationRecordsHeader.Image = CType(resources.GetObject("lblImmunizationRecordsHeader.Image"), System.Drawing.Image)
        Me.lblImmunizationRecordsHeader.Location = New System.Drawing.Point(15, 0)
        Me.lblImmunizationRecordsHeader.Name = "lblImmunizationRecordsHeader"
        Me.lblImmunizationRecordsHeader.Size = New System.Drawing.Size(549, 30)
        Me.lblImmunizationRecordsHeader.TabIndex = 0
        Me.lblImmunizationRecordsHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDose
        '
        Me.lblDose.AutoSize = True
        Me.lblDose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDose.Location = New System.Drawing.Point(260, 40)
        Me.lblDose.Name = "lblDose"
        Me.lblDose.Size = New System.Drawing.Size(189, 13)
        Me.lblDose.TabIndex = 0
        Me.lblDose.Text = "DATE EACH DOSE WAS GIVEN"
        '
        'lbl5DateHeader
        '
        Me.lbl5DateHeader.AutoSize = True
        Me.lbl5DateHeader.Location = New System.Drawing.Point(457, 70)
        Me.lbl5DateHeader.Name = "lbl5DateHeader"
        Me.lbl5DateHeader.Size = New System.Drawing.Size(22, 13)
        Me.lbl5DateHeader.TabIndex = 0
        Me.lbl5DateHeader.Text = "5th"
        Me.lbl5DateHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4DateHeader
        '
        Me.lbl4DateHeader.AutoSize = True
        Me.lbl4DateHeader.Location = New System.Drawing.Point(385, 70)
        Me.lbl4DateHeader.Name = "lbl4DateHeader"
        Me.lbl4DateHeader.Size = New System.Drawing.Size(22, 13)
        Me.lbl4DateHeader.TabIndex = 0
        Me.lbl4DateHeader.Text = "4th"
        Me.lbl4DateHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3DateHeader
        '
        Me.lbl3DateHeader.AutoSize = True
        Me.lbl3DateHeader.Location = New System.Drawing.Point(313, 70)
        Me.lbl3DateHeader.Name = "lbl3DateHeader"
        Me.lbl3DateHeader.Size = New System.Drawing.Size(22, 13)
        Me.lbl3DateHeader.TabIndex = 0
        Me.lbl3DateHeader.Text = "3rd"
        Me.lbl3DateHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2DateHeader
        '
        Me.lbl2DateHeader.AutoSize = True
        Me.lbl2DateHeader.Location = New System.Drawing.Point(240, 70)
        Me.lbl2DateHeader.Name = "lbl2DateHeader"
        Me.lbl2DateHeader.Size = New System.Drawing.Size(25, 13)
        Me.lbl2DateHeader.TabIndex = 0
        Me.lbl2DateHeader.Text = "2nd"
        Me.lbl2DateHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1DateHeader
        '
        Me.lbl1DateHeader.AutoSize = True
        Me.lbl1DateHeader.Location = New System.Drawing.Point(170, 70)
        Me.lbl1DateHeader.Name = "lbl1DateHeader"
        Me.lbl1DateHeader.Size = New System.Drawing.Size(21, 13)
        Me.lbl1DateHeader.TabIndex = 0
        Me.lbl1DateHeader.Text = "1st"
        Me.lbl1DateHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBoosterDateHeader
        '
        Me.lblBoosterDateHeader.AutoSize = True
        Me.lblBoosterDateHeader.Location = New System.Drawing.Point(519, 70)
        Me.lblBoosterDateHeader.Name = "lblBoosterDateHeader"
        Me.lblBoosterDateHeader.Size = New System.Drawing.Size(43, 13)
        Me.lblBoosterDateHeader.TabIndex = 0
        Me.lblBoosterDateHeader.Text = "Booster"
        Me.lblBoosterDateHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVaccine
        '
        Me.lblVaccine.AutoSize = True
        Me.lblVaccine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVaccine.Location = New System.Drawing.Point(37, 49)
        Me.lblVaccine.Name = "lblVaccine"
        Me.lblVaccine.Size = New System.Drawing.Size(60, 13)
        Me.lblVaccine.TabIndex = 0
        Me.lblVaccine.Text = "VACCINE"
        '
        'lblPolioHeader
        '
        Me.lblPolioHeader.AutoSize = True
        Me.lblPolioHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPolioHeader.Location = New System.Drawing.Point(10, 96)
        Me.lblPolioHeader.Name = "lblPolioHeader"
        Me.lblPolioHeader.Size = New System.Drawing.Size(120, 13)
        Me.lblPolioHeader.TabIndex = 0
        Me.lblPolioHeader.Text = "POLIO (OPV or IPV)"
        '
        'lblDTPHeader
        '
        Me.lblDTPHeader.AutoSize = True
        Me.lblDTPHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDTPHeader.Location = New System.Drawing.Point(10, 141)
        Me.lblDTPHeader.Name = "lblDTPHeader"
        Me.lblDTPHeader.Size = New System.Drawing.Size(114, 13)
        Me.lblDTPHeader.TabIndex = 0
        Me.lblDTPHeader.Text = "DTP/DTaP/DT/Td"
        '
        'lblMMRHeader
        '
        Me.lblMMRHeader.AutoSize = True
        Me.lblMMRHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMMRHeader.Location = New System.Drawing.Point(10, 215)
        Me.lblMMRHeader.Name = "lblMMRHeader"
        Me.lblMMRHeader.Size = New System.Drawing.Size(36, 13)
        Me.lblMMRHeader.TabIndex = 0
        Me.lblMMRHeader.Text = "MMR"
        '
        'lblHIBHeader
        '
        Me.lblHIBHeader.AutoSize = True
        Me.lblHIBHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHIBHeader.Location = New System.Drawing.Point(10, 275)
        Me.lblHIBHeader.Name = "lblHIBHeader"
        Me.lblHIBHeader.Size = New System.Drawing.Size(28, 13)
        Me.lblHIBHeader.TabIndex = 0
        Me.lblHIBHeader.Text = "HIB"
        '
        'lblHepatitisBHeader
        '
        Me.lblHepatitisBHeader.AutoSize = True
        Me.lblHepatitisBHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHepatitisBHeader.Location = New System.Drawing.Point(10, 360)
        Me.lblHepatitisBHeader.Name = "lblHepatitisBHeader"
        Me.lblHepatitisBHeader.Size = New System.Drawing.Size(84, 13)
        Me.lblHepatitisBHeader.TabIndex = 0
        Me.lblHepatitisBHeader.Text = "HEPATITIS B"
        '
        'lblHepattisAHeader
        '
        Me.lblHepattisAHeader.AutoSize = True
        Me.lblHepattisAHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHepattisAHeader.Location = New System.Drawing.Point(10, 468)
        Me.lblHepattisAHeader.Name = "lblHepattisAHeader"
        Me.lblHepattisAHeader.Size = New System.Drawing.Size(84, 13)
        Me.lblHepattisAHeader.TabIndex = 0
        Me.lblHepattisAHeader.Text = "HEPATITIS A"
        '
        'lblVaricellaHeader
        '
        Me.lblVaricellaHeader.AutoSize = True
        Me.lblVaricellaHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVaricellaHeader.Location = New System.Drawing.Point(10, 409)
        Me.lblVaricellaHeader.Name = "lblVaricellaHeader"
        Me.lblVaricellaHeader.Size = New System.Drawing.Size(74, 13)
        Me.lblVaricellaHeader.TabIndex = 0
        Me.lblVaricellaHeader.Text = "VARICELLA"
        '
        'lblChickPox
        '
        Me.lblChickPox.AutoSize = True
        Me.lblChickPox.Location = New System.Drawing.Point(32, 422)
        Me.lblChickPox.Name = "lblChickPox"
        Me.lblChickPox.Size = New System.Drawing.Size(69, 13)
        Me.lblChickPox.TabIndex = 0
        Me.lblChickPox.Text = "(Chickenpox)"
        '
        'lblMMRExplanation
        '
        Me.lblMMRExplanation.Location = New System.Drawing.Point(15, 228)
        Me.lblMMRExplanation.Name = "lblMMRExplanation"
        Me.lblMMRExplanation.Size = New System.Drawing.Size(103, 32)
        Me.lblMMRExplanation.TabIndex = 0
        Me.lblMMRExplanation.Text = "(Measles, mumps, and rubella)"
        '
        'lblDTPInformation
        '
        Me.lblDTPInformation.Location = New System.Drawing.Point(15, 154)
        Me.lblDTPInformation.Name = "lblDTPInformation"
        Me.lblDTPInformation.Size = New System.Drawing.Size(132, 46)
        Me.lblDTPInformation.TabIndex = 0
        Me.lblDTPInformation.Text = "(Diptheria, tetanus and [acellular] pertussis OR tetanus and diptheria only)"
        '
        'lblHIBDescription
        '
        Me.lblHIBDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHIBDescription.Location = New System.Drawing.Point(10, 288)
        Me.lblHIBDescription.Name = "lblHIBDescription"
        Me.lblHIBDescription.Size = New System.Drawing.Size(108, 42)
        Me.lblHIBDescription.TabIndex = 0
        Me.lblHIBDescription.Text = "(Required only for child care and preschool)"
        '
        'msktxtPolio1Date
        '
        Me.msktxtPolio1Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtPolio1Date.Location = New System.Drawing.Point(147, 96)
        Me.msktxtPolio1Date.Mask = "00/00/0000"
        Me.msktxtPolio1Date.Name = "msktxtPolio1Date"
        Me.msktxtPolio1Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtPolio1Date.TabIndex = 1
        Me.msktxtPolio1Date.ValidatingType = GetType(Date)
        '
        'msktxtPolio5Date
        '
        Me.msktxtPolio5Date.Location = New System.Drawing.Point(435, 96)
        Me.msktxtPolio5Date.Mask = "00/00/0000"
        Me.msktxtPolio5Date.Name = "msktxtPolio5Date"
        Me.msktxtPolio5Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtPolio5Date.TabIndex = 5
        Me.msktxtPolio5Date.ValidatingType = GetType(Date)
        '
        'msktxtPolio4Date
        '
        Me.msktxtPolio4Date.Location = New System.Drawing.Point(363, 96)
        Me.msktxtPolio4Date.Mask = "00/00/0000"
        Me.msktxtPolio4Date.Name = "msktxtPolio4Date"
        Me.msktxtPolio4Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtPolio4Date.TabIndex = 4
        Me.msktxtPolio4Date.ValidatingType = GetType(Date)
        '
        'msktxtPolio3Date
        '
        Me.msktxtPolio3Date.Location = New System.Drawing.Point(291, 96)
        Me.msktxtPolio3Date.Mask = "00/00/0000"
        Me.msktxtPolio3Date.Name = "msktxtPolio3Date"
        Me.msktxtPolio3Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtPolio3Date.TabIndex = 3
        Me.msktxtPolio3Date.ValidatingType = GetType(Date)
        '
        'msktxtPolio2Date
        '
        Me.msktxtPolio2Date.Location = New System.Drawing.Point(219, 96)
        Me.msktxtPolio2Date.Mask = "00/00/0000"
        Me.msktxtPolio2Date.Name = "msktxtPolio2Date"
        Me.msktxtPolio2Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtPolio2Date.TabIndex = 2
        Me.msktxtPolio2Date.ValidatingType = GetType(Date)
        '
        'msktxtDTP1Date
        '
        Me.msktxtDTP1Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtDTP1Date.Location = New System.Drawing.Point(147, 159)
        Me.msktxtDTP1Date.Mask = "00/00/0000"
        Me.msktxtDTP1Date.Name = "msktxtDTP1Date"
        Me.msktxtDTP1Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtDTP1Date.TabIndex = 6
        Me.msktxtDTP1Date.ValidatingType = GetType(Date)
        '
        'msktxtDTPBoosterDate
        '
        Me.msktxtDTPBoosterDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtDTPBoosterDate.Location = New System.Drawing.Point(507, 159)
        Me.msktxtDTPBoosterDate.Mask = "00/00/0000"
        Me.msktxtDTPBoosterDate.Name = "msktxtDTPBoosterDate"
        Me.msktxtDTPBoosterDate.Size = New System.Drawing.Size(66, 20)
        Me.msktxtDTPBoosterDate.TabIndex = 11
        Me.msktxtDTPBoosterDate.ValidatingType = GetType(Date)
        '
        'msktxtDTP5Date
        '
        Me.msktxtDTP5Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtDTP5Date.Location = New System.Drawing.Point(435, 159)
        Me.msktxtDTP5Date.Mask = "00/00/0000"
        Me.msktxtDTP5Date.Name = "msktxtDTP5Date"
        Me.msktxtDTP5Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtDTP5Date.TabIndex = 10
        Me.msktxtDTP5Date.ValidatingType = GetType(Date)
        '
        'msktxtDTP4Date
        '
        Me.msktxtDTP4Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtDTP4Date.Location = New System.Drawing.Point(363, 159)
        Me.msktxtDTP4Date.Mask = "00/00/0000"
        Me.msktxtDTP4Date.Name = "msktxtDTP4Date"
        Me.msktxtDTP4Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtDTP4Date.TabIndex = 9
        Me.msktxtDTP4Date.ValidatingType = GetType(Date)
        '
        'msktxtDTP3Date
        '
        Me.msktxtDTP3Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtDTP3Date.Location = New System.Drawing.Point(291, 159)
        Me.msktxtDTP3Date.Mask = "00/00/0000"
        Me.msktxtDTP3Date.Name = "msktxtDTP3Date"
        Me.msktxtDTP3Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtDTP3Date.TabIndex = 8
        Me.msktxtDTP3Date.ValidatingType = GetType(Date)
        '
        'msktxtDTP2Date
        '
        Me.msktxtDTP2Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtDTP2Date.Location = New System.Drawing.Point(219, 159)
        Me.msktxtDTP2Date.Mask = "00/00/0000"
        Me.msktxtDTP2Date.Name = "msktxtDTP2Date"
        Me.msktxtDTP2Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtDTP2Date.TabIndex = 7
        Me.msktxtDTP2Date.ValidatingType = GetType(Date)
        '
        'msktxtMMR1Date
        '
        Me.msktxtMMR1Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtMMR1Date.Location = New System.Drawing.Point(147, 228)
        Me.msktxtMMR1Date.Mask = "00/00/0000"
        Me.msktxtMMR1Date.Name = "msktxtMMR1Date"
        Me.msktxtMMR1Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtMMR1Date.TabIndex = 12
        Me.msktxtMMR1Date.ValidatingType = GetType(Date)
        '
        'msktxtMMR2Date
        '
        Me.msktxtMMR2Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtMMR2Date.Location = New System.Drawing.Point(219, 228)
        Me.msktxtMMR2Date.Mask = "00/00/0000"
        Me.msktxtMMR2Date.Name = "msktxtMMR2Date"
        Me.msktxtMMR2Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtMMR2Date.TabIndex = 13
        Me.msktxtMMR2Date.ValidatingType = GetType(Date)
        '
        'msktxtHIB1Date
        '
        Me.msktxtHIB1Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtHIB1Date.Location = New System.Drawing.Point(147, 293)
        Me.msktxtHIB1Date.Mask = "00/00/0000"
        Me.msktxtHIB1Date.Name = "msktxtHIB1Date"
        Me.msktxtHIB1Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtHIB1Date.TabIndex = 14
        Me.msktxtHIB1Date.ValidatingType = GetType(Date)
        '
        'msktxtHIB2Date
        '
        Me.msktxtHIB2Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtHIB2Date.Location = New System.Drawing.Point(219, 293)
        Me.msktxtHIB2Date.Mask = "00/00/0000"
        Me.msktxtHIB2Date.Name = "msktxtHIB2Date"
        Me.msktxtHIB2Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtHIB2Date.TabIndex = 15
        Me.msktxtHIB2Date.ValidatingType = GetType(Date)
        '
        'msktxtHIB3Date
        '
        Me.msktxtHIB3Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtHIB3Date.Location = New System.Drawing.Point(291, 293)
        Me.msktxtHIB3Date.Mask = "00/00/0000"
        Me.msktxtHIB3Date.Name = "msktxtHIB3Date"
        Me.msktxtHIB3Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtHIB3Date.TabIndex = 16
        Me.msktxtHIB3Date.ValidatingType = GetType(Date)
        '
        'msktxtHIB4Date
        '
        Me.msktxtHIB4Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtHIB4Date.Location = New System.Drawing.Point(363, 293)
        Me.msktxtHIB4Date.Mask = "00/00/0000"
        Me.msktxtHIB4Date.Name = "msktxtHIB4Date"
        Me.msktxtHIB4Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtHIB4Date.TabIndex = 17
        Me.msktxtHIB4Date.ValidatingType = GetType(Date)
        '
        'msktxtHepatitisB1Date
        '
        Me.msktxtHepatitisB1Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtHepatitisB1Date.Location = New System.Drawing.Point(147, 357)
        Me.msktxtHepatitisB1Date.Mask = "00/00/0000"
        Me.msktxtHepatitisB1Date.Name = "msktxtHepatitisB1Date"
        Me.msktxtHepatitisB1Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtHepatitisB1Date.TabIndex = 18
        Me.msktxtHepatitisB1Date.ValidatingType = GetType(Date)
        '
        'msktxtHepatitisB2Date
        '
        Me.msktxtHepatitisB2Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtHepatitisB2Date.Location = New System.Drawing.Point(219, 357)
        Me.msktxtHepatitisB2Date.Mask = "00/00/0000"
        Me.msktxtHepatitisB2Date.Name = "msktxtHepatitisB2Date"
        Me.msktxtHepatitisB2Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtHepatitisB2Date.TabIndex = 19
        Me.msktxtHepatitisB2Date.ValidatingType = GetType(Date)
        '
        'msktxtHepatitisB3Date
        '
        Me.msktxtHepatitisB3Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtHepatitisB3Date.Location = New System.Drawing.Point(291, 357)
        Me.msktxtHepatitisB3Date.Mask = "00/00/0000"
        Me.msktxtHepatitisB3Date.Name = "msktxtHepatitisB3Date"
        Me.msktxtHepatitisB3Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtHepatitisB3Date.TabIndex = 20
        Me.msktxtHepatitisB3Date.ValidatingType = GetType(Date)
        '
        'msktxtVaricella1Date
        '
        Me.msktxtVaricella1Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtVaricella1Date.Location = New System.Drawing.Point(147, 415)
        Me.msktxtVaricella1Date.Mask = "00/00/0000"
        Me.msktxtVaricella1Date.Name = "msktxtVaricella1Date"
        Me.msktxtVaricella1Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtVaricella1Date.TabIndex = 21
        Me.msktxtVaricella1Date.ValidatingType = GetType(Date)
        '
        'msktxtVaricella2Date
        '
        Me.msktxtVaricella2Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtVaricella2Date.Location = New System.Drawing.Point(219, 415)
        Me.msktxtVaricella2Date.Mask = "00/00/0000"
        Me.msktxtVaricella2Date.Name = "msktxtVaricella2Date"
        Me.msktxtVaricella2Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtVaricella2Date.TabIndex = 22
        Me.msktxtVaricella2Date.ValidatingType = GetType(Date)
        '
        'msktxtHepatitisA1Date
        '
        Me.msktxtHepatitisA1Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtHepatitisA1Date.Location = New System.Drawing.Point(147, 474)
        Me.msktxtHepatitisA1Date.Mask = "00/00/0000"
        Me.msktxtHepatitisA1Date.Name = "msktxtHepatitisA1Date"
        Me.msktxtHepatitisA1Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtHepatitisA1Date.TabIndex = 23
        Me.msktxtHepatitisA1Date.ValidatingType = GetType(Date)
        '
        'msktxtHepatitisA2Date
        '
        Me.msktxtHepatitisA2Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msktxtHepatitisA2Date.Location = New System.Drawing.Point(219, 474)
        Me.msktxtHepatitisA2Date.Mask = "00/00/0000"
        Me.msktxtHepatitisA2Date.Name = "msktxtHepatitisA2Date"
        Me.msktxtHepatitisA2Date.Size = New System.Drawing.Size(66, 20)
        Me.msktxtHepatitisA2Date.TabIndex = 24
        Me.msktxtHepatitisA2Date.ValidatingType = GetType(Date)
        '
        'lblHepatitisAInformation
        '
        Me.lblHepatitisAInformation.AutoSize = True
        Me.lblHepatitisAInformation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHepatitisAInformation.Location = New System.Drawing.Point(35, 485)
        Me.lblHepatitisAInformation.Name = "lblHepatitisAInformation"
        Me.lblHepatitisAInformation.Size = New System.Drawing.Size(89, 13)
        Me.lblHepatitisAInformation.TabIndex = 0
        Me.lblHepatitisAInformation.Text = " (Not required)"
        '
        'ImmunizationRecordsControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblHepatitisAInformation)
        Me.Controls.Add(Me.msktxtHepatitisA2Date)
        Me.Controls.Add(Me.msktxtHepatitisA1Date)
        Me.Controls.Add(Me.msktxtVaricella2Date)
        Me.Controls.Add(Me.msktxtVaricella1Date)
        Me.Controls.Add(Me.msktxtHepatitisB3Date)
        Me.Controls.Add(Me.msktxtHepatitisB2Date)
        Me.Controls.Add(Me.msktxtHepatitisB1Date)
        Me.Controls.Add(Me.msktxtHIB4Date)
        Me.Controls.Add(Me.msktxtHIB3Date)
        Me.Controls.Add(Me.msktxtHIB2Date)
        Me.Controls.Add(Me.msktxtHIB1Date)
        Me.Controls.Add(Me.msktxtMMR2Date)
        Me.Controls.Add(Me.msktxtMMR1Date)
        Me.Controls.Add(Me.msktxtDTP2Date)
        Me.Controls.Add(Me.msktxtDTP3Date)
        Me.Controls.Add(Me.msktxtDTP4Date)
        Me.Controls.Add(Me.msktxtDTP5Date)
        Me.Controls.Add(Me.msktxtDTPBoosterDate)
        Me.Controls.Add(Me.msktxtDTP1Date)
        Me.Controls.Add(Me.msktxtPolio2Date)
        Me.Controls.Add(Me.msktxtPolio3Date)
        Me.Controls.Add(Me.msktxtPolio4Date)
        Me.Controls.Add(Me.msktxtPolio5Date)
        Me.Controls.Add(Me.msktxtPolio1Date)
        Me.Controls.Add(Me.lblHIBDescription)
        Me.Controls.Add(Me.lblDTPInformation)
        Me.Controls.Add(Me.lblMMRExplanation)
        Me.Controls.Add(Me.lblChickPox)
        Me.Controls.Add(Me.lblVaricellaHeader)
        Me.Controls.Add(Me.lblHepattisAHeader)
        Me.Controls.Add(Me.lblHepatitisBHeader)
        Me.Controls.Add(Me.lblHIBHeader)
        Me.Controls.Add(Me.lblMMRHeader)
        Me.Controls.Add(Me.lblDTPHeader)
        Me.Controls.Add(Me.lblPolioHeader)
        Me.Controls.Add(Me.lblVaccine)
        Me.Controls.Add(Me.lblBoosterDateHeader)
        Me.Controls.Add(Me.lbl1DateHeader)
        Me.Controls.Add(Me.lbl2DateHeader)
        Me.Controls.Add(Me.lbl3DateHeader)
        Me.Controls.Add(Me.lbl4DateHeader)
        Me.Controls.Add(Me.lbl5DateHeader)
        Me.Controls.Add(Me.lblDose)
        Me.Controls.Add(Me.lblImmunizationRecordsHeader)
        Me.Name = "ImmunizationRecordsControl"
        Me.Size = New System.Drawing.Size(580, 512)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblImmunizationRecordsHeader As System.Windows.Forms.Label
    Friend WithEvents lblDose As System.Windows.Forms.Label
    Friend WithEvents lbl5DateHeader As System.Windows.Forms.Label
    Friend WithEvents lbl4DateHeader As System.Windows.Forms.Label
    Friend WithEvents lbl3DateHeader As System.Windows.Forms.Label
    Friend WithEvents lbl2DateHeader As System.Windows.Forms.Label
    Friend WithEvents lbl1DateHeader As System.Windows.Forms.Label
    Friend WithEvents lblBoosterDateHeader As System.Windows.Forms.Label
    Friend WithEvents lblVaccine As System.Windows.Forms.Label
    Friend WithEvents lblPolioHeader As System.Windows.Forms.Label
    Friend WithEvents lblDTPHeader As System.Windows.Forms.Label
    Friend WithEvents lblMMRHeader As System.Windows.Forms.Label
    Friend WithEvents lblHIBHeader As System.Windows.Forms.Label
    Friend WithEvents lblHepatitisBHeader As System.Windows.Forms.Label
    Friend WithEvents lblHepattisAHeader As System.Windows.Forms.Label
    Friend WithEvents lblVaricellaHeader As System.Windows.Forms.Label
    Friend WithEvents lblChickPox As System.Windows.Forms.Label
    Friend WithEvents lblMMRExplanation As System.Windows.Forms.Label
    Friend WithEvents lblDTPInformation As System.Windows.Forms.Label
    Friend WithEvents lblHIBDescription As System.Windows.Forms.Label
    Friend WithEvents msktxtPolio1Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtPolio5Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtPolio4Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtPolio3Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtPolio2Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtDTP1Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtDTPBoosterDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtDTP5Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtDTP4Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtDTP3Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtDTP2Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtMMR1Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtMMR2Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtHIB1Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtHIB2Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtHIB3Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtHIB4Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtHepatitisB1Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtHepatitisB2Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtHepatitisB3Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtVaricella1Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtVaricella2Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtHepatitisA1Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtHepatitisA2Date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblHepatitisAInformation As System.Windows.Forms.Label

End Class
