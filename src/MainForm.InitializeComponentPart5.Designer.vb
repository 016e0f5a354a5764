Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'SchoolZip32
        '
        Me.SchoolZip32.Location = New System.Drawing.Point(235, 659)
        Me.SchoolZip32.Mask = "00000-9999"
        Me.SchoolZip32.Name = "SchoolZip32"
        Me.SchoolZip32.Size = New System.Drawing.Size(90, 20)
        Me.SchoolZip32.TabIndex = 164
        '
        'SchoolZip31
        '
        Me.SchoolZip31.Location = New System.Drawing.Point(144, 659)
        Me.SchoolZip31.Mask = "00000-9999"
        Me.SchoolZip31.Name = "SchoolZip31"
        Me.SchoolZip31.Size = New System.Drawing.Size(84, 20)
        Me.SchoolZip31.TabIndex = 156
        '
        'Zip30
        '
        Me.Zip30.Location = New System.Drawing.Point(976, 304)
        Me.Zip30.Mask = "00000-9999"
        Me.Zip30.Name = "Zip30"
        Me.Zip30.Size = New System.Drawing.Size(86, 20)
        Me.Zip30.TabIndex = 144
        '
        'Zip39
        '
        Me.Zip39.Location = New System.Drawing.Point(884, 304)
        Me.Zip39.Mask = "00000-9999"
        Me.Zip39.Name = "Zip39"
        Me.Zip39.Size = New System.Drawing.Size(86, 20)
        Me.Zip39.TabIndex = 129
        '
        'Zip38
        '
        Me.Zip38.Location = New System.Drawing.Point(792, 304)
        Me.Zip38.Mask = "00000-9999"
        Me.Zip38.Name = "Zip38"
        Me.Zip38.Size = New System.Drawing.Size(86, 20)
        Me.Zip38.TabIndex = 114
        '
        'Zip37
        '
        Me.Zip37.Location = New System.Drawing.Point(700, 304)
        Me.Zip37.Mask = "00000-9999"
        Me.Zip37.Name = "Zip37"
        Me.Zip37.Size = New System.Drawing.Size(86, 20)
        Me.Zip37.TabIndex = 99
        '
        'Zip36
        '
        Me.Zip36.Location = New System.Drawing.Point(608, 304)
        Me.Zip36.Mask = "00000-9999"
        Me.Zip36.Name = "Zip36"
        Me.Zip36.Size = New System.Drawing.Size(86, 20)
        Me.Zip36.TabIndex = 84
        '
        'Zip35
        '
        Me.Zip35.Location = New System.Drawing.Point(516, 304)
        Me.Zip35.Mask = "00000-9999"
        Me.Zip35.Name = "Zip35"
        Me.Zip35.Size = New System.Drawing.Size(86, 20)
        Me.Zip35.TabIndex = 69
        '
        'Zip34
        '
        Me.Zip34.Location = New System.Drawing.Point(423, 304)
        Me.Zip34.Mask = "00000-9999"
        Me.Zip34.Name = "Zip34"
        Me.Zip34.Size = New System.Drawing.Size(87, 20)
        Me.Zip34.TabIndex = 54
        '
        'Zip33
        '
        Me.Zip33.Location = New System.Drawing.Point(331, 304)
        Me.Zip33.Mask = "00000-9999"
        Me.Zip33.Name = "Zip33"
        Me.Zip33.Size = New System.Drawing.Size(86, 20)
        Me.Zip33.TabIndex = 39
        '
        'Zip32
        '
        Me.Zip32.Location = New System.Drawing.Point(235, 304)
        Me.Zip32.Mask = "00000-9999"
        Me.Zip32.Name = "Zip32"
        Me.Zip32.Size = New System.Drawing.Size(90, 20)
        Me.Zip32.TabIndex = 24
        '
        'Zip31
        '
        Me.Zip31.Location = New System.Drawing.Point(145, 304)
        Me.Zip31.Mask = "00000-9999"
        Me.Zip31.Name = "Zip31"
        Me.Zip31.Size = New System.Drawing.Size(84, 20)
        Me.Zip31.TabIndex = 9
        '
        'MobilePhoneParent30
        '
        Me.MobilePhoneParent30.Location = New System.Drawing.Point(976, 392)
        Me.MobilePhoneParent30.Mask = "(999) 000-0000"
        Me.MobilePhoneParent30.Name = "MobilePhoneParent30"
        Me.MobilePhoneParent30.Size = New System.Drawing.Size(86, 20)
        Me.MobilePhoneParent30.TabIndex = 148
        '
        'MobilePhoneParent39
        '
        Me.MobilePhoneParent39.Location = New System.Drawing.Point(884, 392)
        Me.MobilePhoneParent39.Mask = "(999) 000-0000"
        Me.MobilePhoneParent39.Name = "MobilePhoneParent39"
        Me.MobilePhoneParent39.Size = New System.Drawing.Size(86, 20)
        Me.MobilePhoneParent39.TabIndex = 133
        '
        'MobilePhoneParent38
        '
        Me.MobilePhoneParent38.Location = New System.Drawing.Point(792, 392)
        Me.MobilePhoneParent38.Mask = "(999) 000-0000"
        Me.MobilePhoneParent38.Name = "MobilePhoneParent38"
        Me.MobilePhoneParent38.Size = New System.Drawing.Size(86, 20)
        Me.MobilePhoneParent38.TabIndex = 118
        '
        'MobilePhoneParent37
        '
        Me.MobilePhoneParent37.Location = New System.Drawing.Point(700, 392)
        Me.MobilePhoneParent37.Mask = "(999) 000-0000"
        Me.MobilePhoneParent37.Name = "MobilePhoneParent37"
        Me.MobilePhoneParent37.Size = New System.Drawing.Size(86, 20)
        Me.MobilePhoneParent37.TabIndex = 103
        '
        'MobilePhoneParent36
        '
        Me.MobilePhoneParent36.Location = New System.Drawing.Point(608, 392)
        Me.MobilePhoneParent36.Mask = "(999) 000-0000"
        Me.MobilePhoneParent36.Name = "MobilePhoneParent36"
        Me.MobilePhoneParent36.Size = New System.Drawing.Size(86, 20)
        Me.MobilePhoneParent36.TabIndex = 88
        '
        'MobilePhoneParent35
        '
        Me.MobilePhoneParent35.Location = New System.Drawing.Point(516, 392)
        Me.MobilePhoneParent35.Mask = "(999) 000-0000"
        Me.MobilePhoneParent35.Name = "MobilePhoneParent35"
        Me.MobilePhoneParent35.Size = New System.Drawing.Size(86, 20)
        Me.MobilePhoneParent35.TabIndex = 73
        '
        'MobilePhoneParent34
        '
        Me.MobilePhoneParent34.Location = New System.Drawing.Point(423, 392)
        Me.MobilePhoneParent34.Mask = "(999) 000-0000"
        Me.MobilePhoneParent34.Name = "MobilePhoneParent34"
        Me.MobilePhoneParent34.Size = New System.Drawing.Size(86, 20)
        Me.MobilePhoneParent34.TabIndex = 58
        '
        'MobilePhoneParent33
        '
        Me.MobilePhoneParent33.Location = New System.Drawing.Point(331, 392)
        Me.MobilePhoneParent33.Mask = "(999) 000-0000"
        Me.MobilePhoneParent33.Name = "MobilePhoneParent33"
        Me.MobilePhoneParent33.Size = New System.Drawing.Size(86, 20)
        Me.MobilePhoneParent33.TabIndex = 43
        '
        'MobilePhoneParent32
        '
        Me.MobilePhoneParent32.Location = New System.Drawing.Point(235, 392)
        Me.MobilePhoneParent32.Mask = "(999) 000-0000"
        Me.MobilePhoneParent32.Name = "MobilePhoneParent32"
        Me.MobilePhoneParent32.Size = New System.Drawing.Size(90, 20)
        Me.MobilePhoneParent32.TabIndex = 28
        '
        'MobilePhoneParent31
        '
        Me.MobilePhoneParent31.Location = New System.Drawing.Point(145, 392)
        Me.MobilePhoneParent31.Mask = "(999) 000-0000"
        Me.MobilePhoneParent31.Name = "MobilePhoneParent31"
        Me.MobilePhoneParent31.Size = New System.Drawing.Size(84, 20)
        Me.MobilePhoneParent31.TabIndex = 13
        '
        'HomePhoneParent30
        '
        Me.HomePhoneParent30.Location = New System.Drawing.Point(976, 370)
        Me.HomePhoneParent30.Mask = "(999) 000-0000"
        Me.HomePhoneParent30.Name = "HomePhoneParent30"
        Me.HomePhoneParent30.Size = New System.Drawing.Size(86, 20)
        Me.HomePhoneParent30.TabIndex = 147
        '
        'HomePhoneParent39
        '
        Me.HomePhoneParent39.Location = New System.Drawing.Point(884, 370)
        Me.HomePhoneParent39.Mask = "(999) 000-0000"
        Me.HomePhoneParent39.Name = "HomePhoneParent39"
        Me.HomePhoneParent39.Size = New System.Drawing.Size(86, 20)
        Me.HomePhoneParent39.TabIndex = 132
        '
        'HomePhoneParent38
        '
        Me.HomePhoneParent38.Location = New System.Drawing.Point(792, 370)
        Me.HomePhoneParent38.Mask = "(999) 000-0000"
        Me.HomePhoneParent38.Name = "HomePhoneParent38"
        Me.HomePhoneParent38.Size = New System.Drawing.Size(86, 20)
        Me.HomePhoneParent38.TabIndex = 117
        '
        'HomePhoneParent37
        '
        Me.HomePhoneParent37.Location = New System.Drawing.Point(700, 370)
        Me.HomePhoneParent37.Mask = "(999) 000-0000"
        Me.HomePhoneParent37.Name = "HomePhoneParent37"
        Me.HomePhoneParent37.Size = New System.Drawing.Size(86, 20)
        Me.HomePhoneParent37.TabIndex = 102
        '
        'HomePhoneParent36
        '
        Me.HomePhoneParent36.Location = New System.Drawing.Point(608, 370)
        Me.HomePhoneParent36.Mask = "(999) 000-0000"
        Me.HomePhoneParent36.Name = "HomePhoneParent36"
        Me.HomePhoneParent36.Size = New System.Drawing.Size(86, 20)
        Me.HomePhoneParent36.TabIndex = 87
        '
        'HomePhoneParent35
        '
        Me.HomePhoneParent35.Location = New System.Drawing.Point(516, 370)
        Me.HomePhoneParent35.Mask = "(999) 000-0000"
        Me.HomePhoneParent35.Name = "HomePhoneParent35"
        Me.HomePhoneParent35.Size = New System.Drawing.Size(86, 20)
        Me.HomePhoneParent35.TabIndex = 72
        '
        'HomePhoneParent34
        '
        Me.HomePhoneParent34.Location = New System.Drawing.Point(423, 370)
        Me.HomePhoneParent34.Mask = "(999) 000-0000"
        Me.HomePhoneParent34.Name = "HomePhoneParent34"
        Me.HomePhoneParent34.Size = New System.Drawing.Size(86, 20)
        Me.HomePhoneParent34.TabIndex = 57
        '
        'HomePhoneParent33
        '
        Me.HomePhoneParent33.Location = New System.Drawing.Point(331, 370)
        Me.HomePhoneParent33.Mask = "(999) 000-0000"
        Me.HomePhoneParent33.Name = "HomePhoneParent33"
        Me.HomePhoneParent33.Size = New System.Drawing.Size(86, 20)
        Me.HomePhoneParent33.TabIndex = 42
        '
        'HomePhoneParent32
        '
        Me.HomePhoneParent32.Location = New System.Drawing.Point(235, 370)
        Me.HomePhoneParent32.Mask = "(999) 000-0000"
        Me.HomePhoneParent32.Name = "HomePhoneParent32"
        Me.HomePhoneParent32.Size = New System.Drawing.Size(90, 20)
        Me.HomePhoneParent32.TabIndex = 27
        '
        'HomePhoneParent31
        '
        Me.HomePhoneParent31.Location = New System.Drawing.Point(145, 370)
        Me.HomePhoneParent31.Mask = "(999) 000-0000"
        Me.HomePhoneParent31.Name = "HomePhoneParent31"
        Me.HomePhoneParent31.Size = New System.Drawing.Size(84, 20)
        Me.HomePhoneParent31.TabIndex = 12
        '
        'MobilePhoneFriend30
        '
        Me.MobilePhoneFriend30.Location = New System.Drawing.Point(976, 348)
        Me.MobilePhoneFriend30.Mask = "(999) 000-0000"
        Me.MobilePhoneFriend30.Name = "MobilePhoneFriend30"
        Me.MobilePhoneFriend30.Size = New System.Drawing.Size(86, 20)
        Me.MobilePhoneFriend30.TabIndex = 146
        '
        'MobilePhoneFriend39
        '
        Me.MobilePhoneFriend39.Location = New System.Drawing.Point(884, 348)
        Me.MobilePhoneFriend39.Mask = "(999) 000-0000"
        Me.MobilePhoneFriend39.Name = "MobilePhoneFriend39"
        Me.MobilePhoneFriend39.Size = New System.Drawing.Size(86, 20)
        Me.MobilePhoneFriend39.TabIndex = 131
        '
        'MobilePhoneFriend38
        '
        Me.MobilePhoneFriend38.Location = New System.Drawing.Point(792, 348)
        Me.MobilePhoneFriend38.Mask = "(999) 000-0000"
        Me.MobilePhoneFriend38.Name = "MobilePhoneFriend38"
        Me.MobilePhoneFriend38.Size = New System.Drawing.Size(86, 20)
        Me.MobilePhoneFriend38.TabIndex = 116
        '
        'MobilePhoneFriend37
        '
        Me.MobilePhoneFriend37.Location = New System.Drawing.Point(700, 348)
        Me.MobilePhoneFriend37.Mask = "(999) 000-0000"
        Me.MobilePhoneFriend37.Name = "MobilePhoneFriend37"
        Me.MobilePhoneFriend37.Size = New System.Drawing.Size(86, 20)
        Me.MobilePhoneFriend37.TabIndex = 101
        '
        'MobilePhoneFriend36
        '
        Me.MobilePhoneFriend36.Location = New System.Drawing.Point(608, 348)
        Me.MobilePhoneFriend36.Mask = "(999) 000-0000"
        Me.MobilePhoneFriend36.Name = "MobilePhoneFriend36"
        Me.MobilePhoneFriend36.Size = New System.Drawing.Size(86, 20)
        Me.MobilePhoneFriend36.TabIndex = 86
        '
        'MobilePhoneFriend35
        '
        Me.MobilePhoneFriend35.Location = New System.Drawing.Point(516, 348)
        Me.MobilePhoneFriend35.Mask = "(999) 000-0000"
        Me.MobilePhoneFriend35.Name = "MobilePhoneFriend35"
        Me.MobilePhoneFriend35.Size = New System.Drawing.Size(86, 20)
        Me.MobilePhoneFriend35.TabIndex = 71
        '
        'MobilePhoneFriend34
        '
        Me.MobilePhoneFriend34.Location = New System.Drawing.Point(423, 348)
        Me.MobilePhoneFriend34.Mask = "(999) 000-0000"
        Me.MobilePhoneFriend34.Name = "MobilePhoneFriend34"
        Me.MobilePhoneFriend34.Size = New System.Drawing.Size(86, 20)
        Me.MobilePhoneFriend34.TabIndex = 56
        '
        'MobilePhoneFriend33
        '
        Me.MobilePhoneFriend33.Location = New System.Drawing.Point(331, 348)
        Me.MobilePhoneFriend33.Mask = "(999) 000-0000"
        Me.MobilePhoneFriend33.Name = "MobilePhoneFriend33"
        Me.MobilePhoneFriend33.Size = New System.Drawing.Size(86, 20)
        Me.MobilePhoneFriend33.TabIndex = 41
        '
        'MobilePhoneFriend32
        '
        Me.MobilePhoneFriend32.Location = New System.Drawing.Point(235, 348)
        Me.MobilePhoneFriend32.Mask = "(999) 000-0000"
        Me.MobilePhoneFriend32.Name = "MobilePhoneFriend32"
        Me.MobilePhoneFriend32.Size = New System.Drawing.Size(90, 20)
        Me.MobilePhoneFriend32.TabIndex = 26
        '
        'MobilePhoneFriend31
        '
        Me.MobilePhoneFriend31.Location = New System.Drawing.Point(145, 348)
        Me.MobilePhoneFriend31.Mask = "(999) 000-0000"
        Me.MobilePhoneFriend31.Name = "MobilePhoneFriend31"
        Me.MobilePhoneFriend31.Size = New System.Drawing.Size(84, 20)
        Me.MobilePhoneFriend31.TabIndex = 11
        '
        'HomePhoneFriend30
        '
        Me.HomePhoneFriend30.Location = New System.Drawing.Point(976, 326)
        Me.HomePhoneFriend30.Mask = "(999) 000-0000"
        Me.HomePhoneFriend30.Name = "HomePhoneFriend30"
        Me.HomePhoneFriend30.Size = New System.Drawing.Size(86, 20)
        Me.HomePhoneFriend30.TabIndex = 145
        '
        'HomePhoneFriend39
        '
        Me.HomePhoneFriend39.Location = New System.Drawing.Point(884, 326)
        Me.HomePhoneFriend39.Mask = "(999) 000-0000"
        Me.HomePhoneFriend39.Name = "HomePhoneFriend39"
        Me.HomePhoneFriend39.Size = New System.Drawing.Size(86, 20)
        Me.HomePhoneFriend39.TabIndex = 130
        '
        'HomePhoneFriend38
        '
        Me.HomePhoneFriend38.Location = New System.Drawing.Point(792, 326)
        Me.HomePhoneFriend38.Mask = "(999) 000-0000"
        Me.HomePhoneFriend38.Name = "HomePhoneFriend38"
        Me.HomePhoneFriend38.Size = New System.Drawing.Size(86, 20)
        Me.HomePhoneFriend38.TabIndex = 115
        '
        'HomePhoneFriend37
        '
        Me.HomePhoneFriend37.Location = New System.Drawing.Point(700, 326)
        Me.HomePhoneFriend37.Mask = "(999) 000-0000"
        Me.HomePhoneFriend37.Name = "HomePhoneFriend37"
        Me.HomePhoneFriend37.Size = New System.Drawing.Size(86, 20)
        Me.HomePhoneFriend37.TabIndex = 100
        '
        'HomePhoneFriend36
        '
        Me.HomePhoneFriend36.Location = New System.Drawing.Point(608, 326)
        Me.HomePhoneFriend36.Mask = "(999) 000-0000"
        Me.HomePhoneFriend36.Name = "HomePhoneFriend36"
        Me.HomePhoneFriend36.Size = New System.Drawing.Size(86, 20)
        Me.HomePhoneFriend36.TabIndex = 85
        '
        'HomePhoneFriend35
        '
        Me.HomePhoneFriend35.Location = New System.Drawing.Point(516, 326)
        Me.HomePhoneFriend35.Mask = "(999) 000-0000"
        Me.HomePhoneFriend35.Name = "HomePhoneFriend35"
        Me.HomePhoneFriend35.Size = New System.Drawing.Size(86, 20)
        Me.HomePhoneFriend35.TabIndex = 70
        '
        'HomePhoneFriend34
        '
        Me.HomePhoneFriend34.Location = New System.Drawing.Point(423, 326)
        Me.HomePhoneFriend34.Mask = "(999) 000-0000"
        Me.HomePhoneFriend34.Name = "HomePhoneFriend34"
        Me.HomePhoneFriend34.Size = New System.Drawing.Size(86, 20)
        Me.HomePhoneFriend34.TabIndex = 55
        '
        'HomePhoneFriend33
        '
        Me.HomePhoneFriend33.Location = New System.Drawing.Point(331, 326)
        Me.HomePhoneFriend33.Mask = "(999) 000-0000"
        Me.HomePhoneFriend33.Name = "HomePhoneFriend33"
        Me.HomePhoneFriend33.Size = New System.Drawing.Size(86, 20)
        Me.HomePhoneFriend33.TabIndex = 40
        '
        'HomePhoneFriend32
        '
        Me.HomePhoneFriend32.Location = New System.Drawing.Point(235, 326)
        Me.HomePhoneFriend32.Mask = "(999) 000-0000"
        Me.HomePhoneFriend32.Name = "HomePhoneFriend32"
        Me.HomePhoneFriend32.Size = New System.Drawing.Size(90, 20)
        Me.HomePhoneFriend32.TabIndex = 25
        '
        'HomePhoneFriend31
        '
        Me.HomePhoneFriend31.Location = New System.Drawing.Point(145, 326)
        Me.HomePhoneFriend31.Mask = "(999) 000-0000"
        Me.HomePhoneFriend31.Name = "HomePhoneFriend31"
        Me.HomePhoneFriend31.Size = New System.Drawing.Size(84, 20)
        Me.HomePhoneFriend31.TabIndex = 10
        '
        'SchoolPhone30
        '
        Me.SchoolPhone30.Location = New System.Drawing.Point(974, 704)
        Me.SchoolPhone30.Mask = "(999) 000-0000"
        Me.SchoolPhone30.Name = "SchoolPhone30"
        Me.SchoolPhone30.Size = New System.Drawing.Size(86, 20)
        Me.SchoolPhone30.TabIndex = 231
        '
        'SchoolPhone39
        '
        Me.SchoolPhone39.Location = New System.Drawing.Point(884, 704)
        Me.SchoolPhone39.Mask = "(999) 000-0000"
        Me.SchoolPhone39.Name = "SchoolPhone39"
        Me.SchoolPhone39.Size = New System.Drawing.Size(86, 20)
        Me.SchoolPhone39.TabIndex = 223
        '
        'SchoolPhone38
        '
        Me.SchoolPhone38.Location = New System.Drawing.Point(792, 704)
        Me.SchoolPhone38.Mask = "(999) 000-0000"
        Me.SchoolPhone38.Name = "SchoolPhone38"
        Me.SchoolPhone38.Size = New System.Drawing.Size(86, 20)
        Me.SchoolPhone38.TabIndex = 215
        '
        'SchoolPhone37
        '
        Me.SchoolPhone37.Location = New System.Drawing.Point(700, 704)
        Me.SchoolPhone37.Mask = "(999) 000-0000"
        Me.SchoolPhone37.Name = "SchoolPhone37"
        Me.SchoolPhone37.Size = New System.Drawing.Size(86, 20)
        Me.SchoolPhone37.TabIndex = 206
        '
        'SchoolPhone36
        '
        Me.SchoolPhone36.Location = New System.Drawing.Point(608, 704)
        Me.SchoolPhone36.Mask = "(999) 000-0000"
        Me.SchoolPhone36.Name = "SchoolPhone36"
        Me.SchoolPhone36.Size = New System.Drawing.Size(86, 20)
        Me.SchoolPhone36.TabIndex = 198
        '
        'SchoolPhone35
        '
        Me.SchoolPhone35.Location = New System.Drawing.Point(515, 704)
        Me.SchoolPhone35.Mask = "(999) 000-0000"
        Me.SchoolPhone35.Name = "SchoolPhone35"
        Me.SchoolPhone35.Size = New System.Drawing.Size(87, 20)
        Me.SchoolPhone35.TabIndex = 190
        '
        'SchoolPhone34
        '
        Me.SchoolPhone34.Location = New System.Drawing.Point(423, 704)
        Me.SchoolPhone34.Mask = "(999) 000-0000"
        Me.SchoolPhone34.Name = "SchoolPhone34"
        Me.SchoolPhone34.Size = New System.Drawing.Size(86, 20)
        Me.SchoolPhone34.TabIndex = 182
        '
        'SchoolPhone33
        '
        Me.SchoolPhone33.Location = New System.Drawing.Point(331, 704)
        Me.SchoolPhone33.Mask = "(999) 000-0000"
        Me.SchoolPhone33.Name = "SchoolPhone33"
        Me.SchoolPhone33.Size = New System.Drawing.Size(86, 20)
        Me.SchoolPhone33.TabIndex = 174
        '
        'SchoolPhone32
        '
        Me.SchoolPhone32.Location = New System.Drawing.Point(235, 704)
        Me.SchoolPhone32.Mask = "(999) 000-0000"
        Me.SchoolPhone32.Name = "SchoolPhone32"
        Me.SchoolPhone32.Size = New System.Drawing.Size(90, 20)
        Me.SchoolPhone32.TabIndex = 166
        '
        'SchoolPhone31
        '
        Me.SchoolPhone31.Location = New System.Drawing.Point(145, 704)
        Me.SchoolPhone31.Mask = "(999) 000-0000"
        Me.SchoolPhone31.Name = "SchoolPhone31"
        Me.SchoolPhone31.Size = New System.Drawing.Size(84, 20)
        Me.SchoolPhone31.TabIndex = 158
        '
        'SchoolAddress139
        '
        Me.SchoolAddress139.Location = New System.Drawing.Point(884, 571)
        Me.SchoolAddress139.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolAddress139.Name = "SchoolAddress139"
        Me.SchoolAddress139.Size = New System.Drawing.Size(86, 20)
        Me.SchoolAddress139.TabIndex = 217
        '
        'SchoolContactPerson39
        '
        Me.SchoolContactPerson39.Location = New System.Drawing.Point(884, 682)
        Me.SchoolContactPerson39.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolContactPerson39.Name = "SchoolContactPerson39"
        Me.SchoolContactPerson39.Size = New System.Drawing.Size(86, 20)
        Me.SchoolContactPerson39.TabIndex = 222
        '
        'SchoolAddress138
        '
        Me.SchoolAddress138.Location = New System.Drawing.Point(792, 571)
        Me.SchoolAddress138.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolAddress138.Name = "SchoolAddress138"
        Me.SchoolAddress138.Size = New System.Drawing.Size(86, 20)
        Me.SchoolAddress138.TabIndex = 208
        '
        'SchoolContactPerson38
        '
        Me.SchoolContactPerson38.Location = New System.Drawing.Point(792, 682)
        Me.SchoolContactPerson38.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolContactPerson38.Name = "SchoolContactPerson38"
        Me.SchoolContactPerson38.Size = New System.Drawing.Size(86, 20)
        Me.SchoolContactPerson38.TabIndex = 214
        '
        'SchoolAddress137
        '
        Me.SchoolAddress137.Location = New System.Drawing.Point(700, 571)
        Me.SchoolAddress137.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolAddress137.Name = "SchoolAddress137"
        Me.SchoolAddress137.Size = New System.Drawing.Size(86, 20)
        Me.SchoolAddress137.TabIndex = 200
        '
        'SchoolContactPerson37
        '
        Me.SchoolContactPerson37.Location = New System.Drawing.Point(700, 682)
        Me.SchoolContactPerson37.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolContactPerson37.Name = "SchoolContactPerson37"
        Me.SchoolContactPerson37.Size = New System.Drawing.Size(86, 20)
        Me.SchoolContactPerson37.TabIndex = 205
        '
        'SchoolAddress136
        '
        Me.SchoolAddress136.Location = New System.Drawing.Point(608, 571)
        Me.SchoolAddress136.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolAddress136.Name = "SchoolAddress136"
        Me.SchoolAddress136.Size = New System.Drawing.Size(86, 20)
        Me.SchoolAddress136.TabIndex = 192
        '
        'SchoolContactPerson36
        '
        Me.SchoolContactPerson36.Location = New System.Drawing.Point(608, 682)
        Me.SchoolContactPerson36.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolContactPerson36.Name = "SchoolContactPerson36"
        Me.SchoolContactPerson36.Size = New System.Drawing.Size(86, 20)
        Me.SchoolContactPerson36.TabIndex = 197
        '
        'SchoolAddress130
        '
        Me.SchoolAddress130.Location = New System.Drawing.Point(974, 571)
        Me.SchoolAddress130.Name = "SchoolAddress130"
        Me.SchoolAddress130.Size = New System.Drawing.Size(86, 20)
        Me.SchoolAddress130.TabIndex = 225
        '
        'SchoolContactPerson30
        '
        Me.SchoolContactPerson30.Location = New System.Drawing.Point(974, 682)
        Me.SchoolContactPerson30.Name = "SchoolContactPerson30"
        Me.SchoolContactPerson30.Size = New System.Drawing.Size(86, 20)
        Me.SchoolContactPerson30.TabIndex = 230
        '
        'SchoolState39
        '
        Me.SchoolState39.Location = New System.Drawing.Point(884, 637)
        Me.SchoolState39.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolState39.Name = "SchoolState39"
        Me.SchoolState39.Size = New System.Drawing.Size(86, 20)
        Me.SchoolState39.TabIndex = 220
        '
        'SchoolState38
        '
        Me.SchoolState38.Location = New System.Drawing.Point(792, 637)
        Me.SchoolState38.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolState38.Name = "SchoolState38"
        Me.SchoolState38.Size = New System.Drawing.Size(86, 20)
        Me.SchoolState38.TabIndex = 212
        '
        'SchoolState37
        '
        Me.SchoolState37.Location = New System.Drawing.Point(700, 637)
        Me.SchoolState37.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolState37.Name = "SchoolState37"
        Me.SchoolState37.Size = New System.Drawing.Size(86, 20)
        Me.SchoolState37.TabIndex = 203
        '
        'SchoolState36
        '
        Me.SchoolState36.Location = New System.Drawing.Point(608, 637)
        Me.SchoolState36.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolState36.Name = "SchoolState36"
        Me.SchoolState36.Size = New System.Drawing.Size(86, 20)
        Me.SchoolState36.TabIndex = 195
        '
        'SchoolState30
        '
        Me.SchoolState30.Location = New System.Drawing.Point(974, 637)
        Me.SchoolState30.Name = "SchoolState30"
        Me.SchoolState30.Size = New System.Drawing.Size(86, 20)
        Me.SchoolState30.TabIndex = 228
        '
        'SchoolCity39
        '
        Me.SchoolCity39.Location = New System.Drawing.Point(884, 615)
        Me.SchoolCity39.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolCity39.Name = "SchoolCity39"
        Me.SchoolCity39.Size = New System.Drawing.Size(86, 20)
        Me.SchoolCity39.TabIndex = 219
        '
        'SchoolAddress239
        '
        Me.SchoolAddress239.Location = New System.Drawing.Point(884, 593)
        Me.SchoolAddress239.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolAddress239.Name = "SchoolAddress239"
        Me.SchoolAddress239.Size = New System.Drawing.Size(86, 20)
        Me.SchoolAddress239.TabIndex = 218
        '
        'SchoolCity38
        '
        Me.SchoolCity38.Location = New System.Drawing.Point(792, 615)
        Me.SchoolCity38.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolCity38.Name = "SchoolCity38"
        Me.SchoolCity38.Size = New System.Drawing.Size(86, 20)
        Me.SchoolCity38.TabIndex = 211
        '
        'SchoolAddress238
        '
        Me.SchoolAddress238.Location = New System.Drawing.Point(792, 593)
        Me.SchoolAddress238.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolAddress238.Name = "SchoolAddress238"
        Me.SchoolAddress238.Size = New System.Drawing.Size(86, 20)
        Me.SchoolAddress238.TabIndex = 209
        '
        'SchoolCity37
        '
        Me.SchoolCity37.Location = New System.Drawing.Point(700, 615)
        Me.SchoolCity37.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolCity37.Name = "SchoolCity37"
        Me.SchoolCity37.Size = New System.Drawing.Size(86, 20)
        Me.SchoolCity37.TabIndex = 202
        '
        'SchoolAddress237
        '
        Me.SchoolAddress237.Location = New System.Drawing.Point(700, 593)
        Me.SchoolAddress237.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolAddress237.Name = "SchoolAddress237"
        Me.SchoolAddress237.Size = New System.Drawing.Size(86, 20)
        Me.SchoolAddress237.TabIndex = 201
        '
        'SchoolCity36
        '
        Me.SchoolCity36.Location = New System.Drawing.Point(608, 615)
        Me.SchoolCity36.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolCity36.Name = "SchoolCity36"
        Me.SchoolCity36.Size = New System.Drawing.Size(86, 20)
        Me.SchoolCity36.TabIndex = 194
        '
        'SchoolAddress236
        '
        Me.SchoolAddress236.Location = New System.Drawing.Point(608, 593)
        Me.SchoolAddress236.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolAddress236.Name = "SchoolAddress236"
        Me.SchoolAddress236.Size = New System.Drawing.Size(86, 20)
        Me.SchoolAddress236.TabIndex = 193
        '
        'SchoolCity30
        '
        Me.SchoolCity30.Location = New System.Drawing.Point(974, 615)
        Me.SchoolCity30.Name = "SchoolCity30"
        Me.SchoolCity30.Size = New System.Drawing.Size(86, 20)
        Me.SchoolCity30.TabIndex = 227
        '
        'SchoolAddress230
        '
        Me.SchoolAddress230.Location = New System.Drawing.Point(974, 593)
        Me.SchoolAddress230.Name = "SchoolAddress230"
        Me.SchoolAddress230.Size = New System.Drawing.Size(86, 20)
        Me.SchoolAddress230.TabIndex = 226
        '
        'SchoolContactPerson31
        '
        Me.SchoolContactPerson31.Location = New System.Drawing.Point(145, 681)
        Me.SchoolContactPerson31.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolContactPerson31.Name = "SchoolContactPerson31"
        Me.SchoolContactPerson31.Size = New System.Drawing.Size(84, 20)
        Me.SchoolContactPerson31.TabIndex = 157
        '
        'SchoolContactPerson35
        '
        Me.SchoolContactPerson35.Location = New System.Drawing.Point(516, 681)
        Me.SchoolContactPerson35.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolContactPerson35.Name = "SchoolContactPerson35"
        Me.SchoolContactPerson35.Size = New System.Drawing.Size(86, 20)
        Me.SchoolContactPerson35.TabIndex = 189
        '
        'SchoolAddress135
        '
        Me.SchoolAddress135.Location = New System.Drawing.Point(516, 571)
        Me.SchoolAddress135.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolAddress135.Name = "SchoolAddress135"
        Me.SchoolAddress135.Size = New System.Drawing.Size(86, 20)
        Me.SchoolAddress135.TabIndex = 184
        '
        'SchoolAddress134
        '
        Me.SchoolAddress134.Location = New System.Drawing.Point(423, 571)
        Me.SchoolAddress134.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolAddress134.Name = "SchoolAddress134"
        Me.SchoolAddress134.Size = New System.Drawing.Size(86, 20)
        Me.SchoolAddress134.TabIndex = 176
        '
        'SchoolContactPerson34
        '
        Me.SchoolContactPerson34.Location = New System.Drawing.Point(423, 681)
        Me.SchoolContactPerson34.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolContactPerson34.Name = "SchoolContactPerson34"
        Me.SchoolContactPerson34.Size = New System.Drawing.Size(86, 20)
        Me.SchoolContactPerson34.TabIndex = 181
        '
        'SchoolAddress133
        '
        Me.SchoolAddress133.Location = New System.Drawing.Point(331, 571)
        Me.SchoolAddress133.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolAddress133.Name = "SchoolAddress133"
        Me.SchoolAddress133.Size = New System.Drawing.Size(86, 20)
        Me.SchoolAddress133.TabIndex = 168
        '
        'SchoolAddress132
        '
        Me.SchoolAddress132.Location = New System.Drawing.Point(235, 571)
        Me.SchoolAddress132.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolAddress132.Name = "SchoolAddress132"
        Me.SchoolAddress132.Size = New System.Drawing.Size(90, 20)
        Me.SchoolAddress132.TabIndex = 160
        '
        'SchoolContactPerson33
        '
        Me.SchoolContactPerson33.Location = New System.Drawing.Point(331, 681)
        Me.SchoolContactPerson33.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolContactPerson33.Name = "SchoolContactPerson33"
        Me.SchoolContactPerson33.Size = New System.Drawing.Size(86, 20)
        Me.SchoolContactPerson33.TabIndex = 173
        '
        'SchoolContactPerson32
        '
        Me.SchoolContactPerson32.Location = New System.Drawing.Point(235, 681)
        Me.SchoolContactPerson32.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolContactPerson32.Name = "SchoolContactPerson32"
        Me.SchoolContactPerson32.Size = New System.Drawing.Size(90, 20)
        Me.SchoolContactPerson32.TabIndex = 165
        '
        'SchoolAddress131
        '
        Me.SchoolAddress131.Location = New System.Drawing.Point(145, 571)
        Me.SchoolAddress131.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolAddress131.Name = "SchoolAddress131"
        Me.SchoolAddress131.Size = New System.Drawing.Size(84, 20)
        Me.SchoolAddress131.TabIndex = 152
        '
        'SchoolState31
        '
        Me.SchoolState31.Location = New System.Drawing.Point(145, 637)
        Me.SchoolState31.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolState31.Name = "SchoolState31"
        Me.SchoolState31.Size = New System.Drawing.Size(84, 20)
        Me.SchoolState31.TabIndex = 155
        '
        'SchoolState35
        '
        Me.SchoolState35.Location = New System.Drawing.Point(516, 637)
        Me.SchoolState35.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolState35.Name = "SchoolState35"
        Me.SchoolState35.Size = New System.Drawing.Size(86, 20)
        Me.SchoolState35.TabIndex = 187
        '
        'SchoolState34
        '
        Me.SchoolState34.Location = New System.Drawing.Point(423, 637)
        Me.SchoolState34.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolState34.Name = "SchoolState34"
        Me.SchoolState34.Size = New System.Drawing.Size(86, 20)
        Me.SchoolState34.TabIndex = 179
        '
        'SchoolState33
        '
        Me.SchoolState33.Location = New System.Drawing.Point(331, 637)
        Me.SchoolState33.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolState33.Name = "SchoolState33"
        Me.SchoolState33.Size = New System.Drawing.Size(86, 20)
        Me.SchoolState33.TabIndex = 171
        '
        'SchoolState32
        '
        Me.SchoolState32.Location = New System.Drawing.Point(235, 637)
        Me.SchoolState32.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolState32.Name = "SchoolState32"
        Me.SchoolState32.Size = New System.Drawing.Size(90, 20)
        Me.SchoolState32.TabIndex = 163
        '
        'SchoolAddress231
        '
        Me.SchoolAddress231.Location = New System.Drawing.Point(145, 593)
        Me.SchoolAddress231.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolAddress231.Name = "SchoolAddress231"
        Me.SchoolAddress231.Size = New System.Drawing.Size(84, 20)
        Me.SchoolAddress231.TabIndex = 153
        '
        'SchoolAddress235
        '
        Me.SchoolAddress235.Location = New System.Drawing.Point(516, 593)
        Me.SchoolAddress235.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolAddress235.Name = "SchoolAddress235"
        Me.SchoolAddress235.Size = New System.Drawing.Size(86, 20)
        Me.SchoolAddress235.TabIndex = 185
        '
        'SchoolCity35
        '
        Me.SchoolCity35.Location = New System.Drawing.Point(516, 615)
        Me.SchoolCity35.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolCity35.Name = "SchoolCity35"
        Me.SchoolCity35.Size = New System.Drawing.Size(86, 20)
        Me.SchoolCity35.TabIndex = 186
        '
        'SchoolCity34
        '
        Me.SchoolCity34.Location = New System.Drawing.Point(423, 615)
        Me.SchoolCity34.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolCity34.Name = "SchoolCity34"
        Me.SchoolCity34.Size = New System.Drawing.Size(86, 20)
        Me.SchoolCity34.TabIndex = 178
        '
        'SchoolAddress234
        '
        Me.SchoolAddress234.Location = New System.Drawing.Point(423, 593)
        Me.SchoolAddress234.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolAddress234.Name = "SchoolAddress234"
        Me.SchoolAddress234.Size = New System.Drawing.Size(86, 20)
        Me.SchoolAddress234.TabIndex = 177
        '
        'SchoolCity33
        '
        Me.SchoolCity33.Location = New System.Drawing.Point(331, 615)
        Me.SchoolCity33.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolCity33.Name = "SchoolCity33"
        Me.SchoolCity33.Size = New System.Drawing.Size(86, 20)
        Me.SchoolCity33.TabIndex = 170
        '
        'SchoolCity32
        '
        Me.SchoolCity32.Location = New System.Drawing.Point(235, 615)
        Me.SchoolCity32.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolCity32.Name = "SchoolCity32"
        Me.SchoolCity32.Size = New System.Drawing.Size(90, 20)
        Me.SchoolCity32.TabIndex = 162
        '
        'SchoolAddress233
        '
        Me.SchoolAddress233.Location = New System.Drawing.Point(331, 593)
        Me.SchoolAddress233.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolAddress233.Name = "SchoolAddress233"
        Me.SchoolAddress233.Size = New System.Drawing.Size(86, 20)
        Me.SchoolAddress233.TabIndex = 169
        '
        'SchoolAddress232
        '
        Me.SchoolAddress232.Location = New System.Drawing.Point(235, 593)
        Me.SchoolAddress232.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolAddress232.Name = "SchoolAddress232"
        Me.SchoolAddress232.Size = New System.Drawing.Size(90, 20)
        Me.SchoolAddress232.TabIndex = 161
        '
        'SchoolCity31
        '
        Me.SchoolCity31.Location = New System.Drawing.Point(145, 615)
        Me.SchoolCity31.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolCity31.Name = "SchoolCity31"
        Me.SchoolCity31.Size = New System.Drawing.Size(84, 20)
        Me.SchoolCity31.TabIndex = 154
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.Location = New System.Drawing.Point(19, 684)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(80, 13)
        Me.Label176.TabIndex = 551
        Me.Label176.Text = "Contact Person"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.Location = New System.Drawing.Point(19, 662)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(22, 13)
        Me.Label177.TabIndex = 550
        Me.Label177.Text = "Zip"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.Location = New System.Drawing.Point(19, 640)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(32, 13)
        Me.Label178.TabIndex = 549
        Me.Label178.Text = "State"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Location = New System.Drawing.Point(19, 618)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(56, 13)
        Me.Label179.TabIndex = 548
        Me.Label179.Text = "City/Town"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.Location = New System.Drawing.Point(19, 596)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(54, 13)
        Me.Label180.TabIndex = 547
        Me.Label180.Text = "Address 2"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.BackColor = System.Drawing.Color.Transparent
        Me.Label181.Location = New System.Drawing.Point(19, 574)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(54, 13)
        Me.Label181.TabIndex = 546
        Me.Label181.Text = "Address 1"
        '
        'EmailAddressParent39
        '
        Me.EmailAddressParent39.Location = New System.Drawing.Point(884, 436)
        Me.EmailAddressParent39.Margin = New System.Windows.Forms.Padding(1)
        Me.EmailAddressParent39.MaxLength = 50
        Me.EmailAddressParent39.Name = "EmailAddressParent39"
        Me.EmailAddressParent39.Size = New System.Drawing.Size(86, 20)
        Me.EmailAddressParent39.TabIndex = 135
        '
        'EmailAddressParent38
        '
        Me.EmailAddressParent38.Location = New System.Drawing.Point(792, 436)
        Me.EmailAddressParent38.Margin = New System.Windows.Forms.Padding(1)
        Me.EmailAddressParent38.MaxLength = 50
        Me.EmailAddressParent38.Name = "EmailAddressParent38"
        Me.EmailAddressParent38.Size = New System.Drawing.Size(86, 20)
        Me.EmailAddressParent38.TabIndex = 120
        '
        'EmailAddressParent37
        '
        Me.EmailAddressParent37.Location = New System.Drawing.Point(700, 436)
        Me.EmailAddressParent37.Margin = New System.Windows.Forms.Padding(1)
        Me.EmailAddressParent37.MaxLength = 50
        Me.EmailAddressParent37.Name = "EmailAddressParent37"
        Me.EmailAddressParent37.Size = New System.Drawing.Size(86, 20)
        Me.EmailAddressParent37.TabIndex = 105
        '
        'EmailAddressParent36
        '
        Me.EmailAddressParent36.Location = New System.Drawing.Point(608, 436)
        Me.EmailAddressParent36.Margin = New System.Windows.Forms.Padding(1)
        Me.EmailAddressParent36.MaxLength = 50
        Me.EmailAddressParent36.Name = "EmailAddressParent36"
        Me.EmailAddressParent36.Size = New System.Drawing.Size(86, 20)
        Me.EmailAddressParent36.TabIndex = 90
        '
        'EmailAddressParent30
        '
        Me.EmailAddressParent30.Location = New System.Drawing.Point(976, 436)
        Me.EmailAddressParent30.MaxLength = 50
        Me.EmailAddressParent30.Name = "EmailAddressParent30"
        Me.EmailAddressParent30.Size = New System.Drawing.Size(86, 20)
        Me.EmailAddressParent30.TabIndex = 150
        '
        'EmailAddressParent31
        '
        Me.EmailAddressParent31.Location = New System.Drawing.Point(145, 436)
        Me.EmailAddressParent31.Margin = New System.Windows.Forms.Padding(1)
        Me.EmailAddressParent31.MaxLength = 50
        Me.EmailAddressParent31.Name = "EmailAddressParent31"
        Me.EmailAddressParent31.Size = New System.Drawing.Size(84, 20)
        Me.EmailAddressParent31.TabIndex = 15
        '
        'EmailAddressParent32
        '
        Me.EmailAddressParent32.Location = New System.Drawing.Point(235, 436)
        Me.EmailAddressParent32.Margin = New System.Windows.Forms.Padding(1)
        Me.EmailAddressParent32.MaxLength = 50
        Me.EmailAddressParent32.Name = "EmailAddressParent32"
        Me.EmailAddressParent32.Size = New System.Drawing.Size(90, 20)
        Me.EmailAddressParent32.TabIndex = 30
        '
        'EmailAddressParent33
        '
        Me.EmailAddressParent33.Location = New System.Drawing.Point(331, 436)
        Me.EmailAddressParent33.Margin = New System.Windows.Forms.Padding(1)
        Me.EmailAddressParent33.MaxLength = 50
        Me.EmailAddressParent33.Name = "EmailAddressParent33"
        Me.EmailAddressParent33.Size = New System.Drawing.Size(86, 20)
        Me.EmailAddressParent33.TabIndex = 45
        '
        'EmailAddressParent34
        '
        Me.EmailAddressParent34.Location = New System.Drawing.Point(423, 436)
        Me.EmailAddressParent34.Margin = New System.Windows.Forms.Padding(1)
        Me.EmailAddressParent34.MaxLength = 50
        Me.EmailAddressParent34.Name = "EmailAddressParent34"
        Me.EmailAddressParent34.Size = New System.Drawing.Size(86, 20)
        Me.EmailAddressParent34.TabIndex = 60
        '
        'EmailAddressParent35
        '
        Me.EmailAddressParent35.Location = New System.Drawing.Point(516, 436)
        Me.EmailAddressParent35.Margin = New System.Windows.Forms.Padding(1)
        Me.EmailAddressParent35.MaxLength = 50
        Me.EmailAddressParent35.Name = "EmailAddressParent35"
        Me.EmailAddressParent35.Size = New System.Drawing.Size(86, 20)
        Me.EmailAddressParent35.TabIndex = 75
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.BackColor = System.Drawing.Color.Transparent
        Me.Label174.Location = New System.Drawing.Point(19, 439)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(107, 13)
        Me.Label174.TabIndex = 0
        Me.Label174.Text = "Email Address Parent"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(66, 738)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(0, 13)
        Me.Label151.TabIndex = 517
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label48.Location = New System.Drawing.Point(1004, 530)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(21, 13)
        Me.Label48.TabIndex = 516
        Me.Label48.Text = "10"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label106.Location = New System.Drawing.Point(917, 530)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(14, 13)
        Me.Label106.TabIndex = 515
        Me.Label106.Text = "9"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label143.Location = New System.Drawing.Point(823, 530)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(14, 13)
        Me.Label143.TabIndex = 514
        Me.Label143.Text = "8"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label144.Location = New System.Drawing.Point(734, 530)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(14, 13)
        Me.Label144.TabIndex = 513
        Me.Label144.Text = "7"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label145.Location = New System.Drawing.Point(631, 530)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(14, 13)
        Me.Label145.TabIndex = 512
        Me.Label145.Text = "6"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.Transparent
    End Sub
End Class
