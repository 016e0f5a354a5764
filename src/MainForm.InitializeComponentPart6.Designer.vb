Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        '
        'Label146
        '
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(181, 527)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(16, 16)
        Me.Label146.TabIndex = 507
        Me.Label146.Text = "1"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(270, 527)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(16, 16)
        Me.Label147.TabIndex = 508
        Me.Label147.Text = "2"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(358, 527)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(16, 16)
        Me.Label148.TabIndex = 509
        Me.Label148.Text = "3"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(450, 527)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(16, 16)
        Me.Label149.TabIndex = 510
        Me.Label149.Text = "4"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(543, 527)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(16, 16)
        Me.Label150.TabIndex = 511
        Me.Label150.Text = "5"
        '
        'SchoolName39
        '
        Me.SchoolName39.Location = New System.Drawing.Point(884, 549)
        Me.SchoolName39.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolName39.Name = "SchoolName39"
        Me.SchoolName39.Size = New System.Drawing.Size(86, 20)
        Me.SchoolName39.TabIndex = 216
        '
        'SchoolName38
        '
        Me.SchoolName38.Location = New System.Drawing.Point(792, 549)
        Me.SchoolName38.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolName38.Name = "SchoolName38"
        Me.SchoolName38.Size = New System.Drawing.Size(86, 20)
        Me.SchoolName38.TabIndex = 207
        '
        'SchoolName37
        '
        Me.SchoolName37.Location = New System.Drawing.Point(700, 549)
        Me.SchoolName37.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolName37.Name = "SchoolName37"
        Me.SchoolName37.Size = New System.Drawing.Size(86, 20)
        Me.SchoolName37.TabIndex = 199
        '
        'SchoolName36
        '
        Me.SchoolName36.Location = New System.Drawing.Point(608, 549)
        Me.SchoolName36.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolName36.Name = "SchoolName36"
        Me.SchoolName36.Size = New System.Drawing.Size(86, 20)
        Me.SchoolName36.TabIndex = 191
        '
        'SchoolName30
        '
        Me.SchoolName30.Location = New System.Drawing.Point(974, 549)
        Me.SchoolName30.Name = "SchoolName30"
        Me.SchoolName30.Size = New System.Drawing.Size(86, 20)
        Me.SchoolName30.TabIndex = 224
        '
        'SchoolName31
        '
        Me.SchoolName31.Location = New System.Drawing.Point(145, 549)
        Me.SchoolName31.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolName31.Name = "SchoolName31"
        Me.SchoolName31.Size = New System.Drawing.Size(84, 20)
        Me.SchoolName31.TabIndex = 151
        '
        'SchoolName35
        '
        Me.SchoolName35.Location = New System.Drawing.Point(516, 549)
        Me.SchoolName35.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolName35.Name = "SchoolName35"
        Me.SchoolName35.Size = New System.Drawing.Size(86, 20)
        Me.SchoolName35.TabIndex = 183
        '
        'SchoolName34
        '
        Me.SchoolName34.Location = New System.Drawing.Point(423, 549)
        Me.SchoolName34.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolName34.Name = "SchoolName34"
        Me.SchoolName34.Size = New System.Drawing.Size(86, 20)
        Me.SchoolName34.TabIndex = 175
        '
        'SchoolName33
        '
        Me.SchoolName33.Location = New System.Drawing.Point(331, 549)
        Me.SchoolName33.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolName33.Name = "SchoolName33"
        Me.SchoolName33.Size = New System.Drawing.Size(86, 20)
        Me.SchoolName33.TabIndex = 167
        '
        'SchoolName32
        '
        Me.SchoolName32.Location = New System.Drawing.Point(235, 549)
        Me.SchoolName32.Margin = New System.Windows.Forms.Padding(1)
        Me.SchoolName32.Name = "SchoolName32"
        Me.SchoolName32.Size = New System.Drawing.Size(90, 20)
        Me.SchoolName32.TabIndex = 159
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label142.Location = New System.Drawing.Point(1012, 113)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(21, 13)
        Me.Label142.TabIndex = 486
        Me.Label142.Text = "10"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label141.Location = New System.Drawing.Point(922, 113)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(14, 13)
        Me.Label141.TabIndex = 485
        Me.Label141.Text = "9"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label140.Location = New System.Drawing.Point(828, 113)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(14, 13)
        Me.Label140.TabIndex = 484
        Me.Label140.Text = "8"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.BackColor = System.Drawing.Color.Transparent
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label139.Location = New System.Drawing.Point(739, 113)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(14, 13)
        Me.Label139.TabIndex = 483
        Me.Label139.Text = "7"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label138.Location = New System.Drawing.Point(636, 113)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(14, 13)
        Me.Label138.TabIndex = 482
        Me.Label138.Text = "6"
        '
        'FirstName31
        '
        Me.FirstName31.Location = New System.Drawing.Point(145, 128)
        Me.FirstName31.Margin = New System.Windows.Forms.Padding(1)
        Me.FirstName31.MaxLength = 50
        Me.FirstName31.Name = "FirstName31"
        Me.FirstName31.Size = New System.Drawing.Size(84, 20)
        Me.FirstName31.TabIndex = 1
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(181, 113)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(16, 16)
        Me.Label55.TabIndex = 337
        Me.Label55.Text = "1"
        '
        'EmailAddress39
        '
        Me.EmailAddress39.Location = New System.Drawing.Point(884, 414)
        Me.EmailAddress39.Margin = New System.Windows.Forms.Padding(1)
        Me.EmailAddress39.MaxLength = 50
        Me.EmailAddress39.Name = "EmailAddress39"
        Me.EmailAddress39.Size = New System.Drawing.Size(86, 20)
        Me.EmailAddress39.TabIndex = 134
        '
        'LastName31
        '
        Me.LastName31.Location = New System.Drawing.Point(145, 150)
        Me.LastName31.Margin = New System.Windows.Forms.Padding(1)
        Me.LastName31.MaxLength = 50
        Me.LastName31.Name = "LastName31"
        Me.LastName31.Size = New System.Drawing.Size(84, 20)
        Me.LastName31.TabIndex = 2
        '
        'FirstName32
        '
        Me.FirstName32.Location = New System.Drawing.Point(235, 128)
        Me.FirstName32.Margin = New System.Windows.Forms.Padding(1)
        Me.FirstName32.MaxLength = 50
        Me.FirstName32.Name = "FirstName32"
        Me.FirstName32.Size = New System.Drawing.Size(90, 20)
        Me.FirstName32.TabIndex = 16
        '
        'FirstName33
        '
        Me.FirstName33.Location = New System.Drawing.Point(331, 128)
        Me.FirstName33.Margin = New System.Windows.Forms.Padding(1)
        Me.FirstName33.MaxLength = 50
        Me.FirstName33.Name = "FirstName33"
        Me.FirstName33.Size = New System.Drawing.Size(86, 20)
        Me.FirstName33.TabIndex = 31
        '
        'LastName32
        '
        Me.LastName32.Location = New System.Drawing.Point(235, 150)
        Me.LastName32.Margin = New System.Windows.Forms.Padding(1)
        Me.LastName32.MaxLength = 50
        Me.LastName32.Name = "LastName32"
        Me.LastName32.Size = New System.Drawing.Size(90, 20)
        Me.LastName32.TabIndex = 17
        '
        'State39
        '
        Me.State39.Location = New System.Drawing.Point(884, 282)
        Me.State39.Margin = New System.Windows.Forms.Padding(1)
        Me.State39.MaxLength = 50
        Me.State39.Name = "State39"
        Me.State39.Size = New System.Drawing.Size(86, 20)
        Me.State39.TabIndex = 128
        '
        'LastName33
        '
        Me.LastName33.Location = New System.Drawing.Point(331, 150)
        Me.LastName33.Margin = New System.Windows.Forms.Padding(1)
        Me.LastName33.MaxLength = 50
        Me.LastName33.Name = "LastName33"
        Me.LastName33.Size = New System.Drawing.Size(86, 20)
        Me.LastName33.TabIndex = 32
        '
        'City39
        '
        Me.City39.Location = New System.Drawing.Point(884, 260)
        Me.City39.Margin = New System.Windows.Forms.Padding(1)
        Me.City39.MaxLength = 50
        Me.City39.Name = "City39"
        Me.City39.Size = New System.Drawing.Size(86, 20)
        Me.City39.TabIndex = 127
        '
        'FathersName31
        '
        Me.FathersName31.Location = New System.Drawing.Point(145, 172)
        Me.FathersName31.Margin = New System.Windows.Forms.Padding(1)
        Me.FathersName31.MaxLength = 50
        Me.FathersName31.Name = "FathersName31"
        Me.FathersName31.Size = New System.Drawing.Size(84, 20)
        Me.FathersName31.TabIndex = 3
        '
        'Address239
        '
        Me.Address239.Location = New System.Drawing.Point(884, 238)
        Me.Address239.Margin = New System.Windows.Forms.Padding(1)
        Me.Address239.MaxLength = 50
        Me.Address239.Name = "Address239"
        Me.Address239.Size = New System.Drawing.Size(86, 20)
        Me.Address239.TabIndex = 126
        '
        'FathersName32
        '
        Me.FathersName32.Location = New System.Drawing.Point(235, 172)
        Me.FathersName32.Margin = New System.Windows.Forms.Padding(1)
        Me.FathersName32.MaxLength = 50
        Me.FathersName32.Name = "FathersName32"
        Me.FathersName32.Size = New System.Drawing.Size(90, 20)
        Me.FathersName32.TabIndex = 18
        '
        'Address139
        '
        Me.Address139.Location = New System.Drawing.Point(884, 216)
        Me.Address139.Margin = New System.Windows.Forms.Padding(1)
        Me.Address139.MaxLength = 50
        Me.Address139.Name = "Address139"
        Me.Address139.Size = New System.Drawing.Size(86, 20)
        Me.Address139.TabIndex = 125
        '
        'FathersName33
        '
        Me.FathersName33.Location = New System.Drawing.Point(331, 172)
        Me.FathersName33.Margin = New System.Windows.Forms.Padding(1)
        Me.FathersName33.MaxLength = 50
        Me.FathersName33.Name = "FathersName33"
        Me.FathersName33.Size = New System.Drawing.Size(86, 20)
        Me.FathersName33.TabIndex = 33
        '
        'MothersName39
        '
        Me.MothersName39.Location = New System.Drawing.Point(884, 194)
        Me.MothersName39.Margin = New System.Windows.Forms.Padding(1)
        Me.MothersName39.MaxLength = 50
        Me.MothersName39.Name = "MothersName39"
        Me.MothersName39.Size = New System.Drawing.Size(86, 20)
        Me.MothersName39.TabIndex = 124
        '
        'MothersName31
        '
        Me.MothersName31.Location = New System.Drawing.Point(145, 194)
        Me.MothersName31.Margin = New System.Windows.Forms.Padding(1)
        Me.MothersName31.MaxLength = 50
        Me.MothersName31.Name = "MothersName31"
        Me.MothersName31.Size = New System.Drawing.Size(84, 20)
        Me.MothersName31.TabIndex = 4
        '
        'FathersName39
        '
        Me.FathersName39.Location = New System.Drawing.Point(884, 172)
        Me.FathersName39.Margin = New System.Windows.Forms.Padding(1)
        Me.FathersName39.MaxLength = 50
        Me.FathersName39.Name = "FathersName39"
        Me.FathersName39.Size = New System.Drawing.Size(86, 20)
        Me.FathersName39.TabIndex = 123
        '
        'MothersName32
        '
        Me.MothersName32.Location = New System.Drawing.Point(235, 194)
        Me.MothersName32.Margin = New System.Windows.Forms.Padding(1)
        Me.MothersName32.MaxLength = 50
        Me.MothersName32.Name = "MothersName32"
        Me.MothersName32.Size = New System.Drawing.Size(90, 20)
        Me.MothersName32.TabIndex = 19
        '
        'LastName39
        '
        Me.LastName39.Location = New System.Drawing.Point(884, 150)
        Me.LastName39.Margin = New System.Windows.Forms.Padding(1)
        Me.LastName39.MaxLength = 50
        Me.LastName39.Name = "LastName39"
        Me.LastName39.Size = New System.Drawing.Size(86, 20)
        Me.LastName39.TabIndex = 122
        '
        'MothersName33
        '
        Me.MothersName33.Location = New System.Drawing.Point(331, 194)
        Me.MothersName33.Margin = New System.Windows.Forms.Padding(1)
        Me.MothersName33.MaxLength = 50
        Me.MothersName33.Name = "MothersName33"
        Me.MothersName33.Size = New System.Drawing.Size(86, 20)
        Me.MothersName33.TabIndex = 34
        '
        'FirstName39
        '
        Me.FirstName39.Location = New System.Drawing.Point(884, 128)
        Me.FirstName39.Margin = New System.Windows.Forms.Padding(1)
        Me.FirstName39.MaxLength = 50
        Me.FirstName39.Name = "FirstName39"
        Me.FirstName39.Size = New System.Drawing.Size(86, 20)
        Me.FirstName39.TabIndex = 121
        '
        'Address131
        '
        Me.Address131.Location = New System.Drawing.Point(145, 216)
        Me.Address131.Margin = New System.Windows.Forms.Padding(1)
        Me.Address131.MaxLength = 50
        Me.Address131.Name = "Address131"
        Me.Address131.Size = New System.Drawing.Size(84, 20)
        Me.Address131.TabIndex = 5
        '
        'Address132
        '
        Me.Address132.Location = New System.Drawing.Point(235, 216)
        Me.Address132.Margin = New System.Windows.Forms.Padding(1)
        Me.Address132.MaxLength = 50
        Me.Address132.Name = "Address132"
        Me.Address132.Size = New System.Drawing.Size(90, 20)
        Me.Address132.TabIndex = 20
        '
        'Address133
        '
        Me.Address133.Location = New System.Drawing.Point(331, 216)
        Me.Address133.Margin = New System.Windows.Forms.Padding(1)
        Me.Address133.MaxLength = 50
        Me.Address133.Name = "Address133"
        Me.Address133.Size = New System.Drawing.Size(86, 20)
        Me.Address133.TabIndex = 35
        '
        'EmailAddress38
        '
        Me.EmailAddress38.Location = New System.Drawing.Point(792, 414)
        Me.EmailAddress38.Margin = New System.Windows.Forms.Padding(1)
        Me.EmailAddress38.MaxLength = 50
        Me.EmailAddress38.Name = "EmailAddress38"
        Me.EmailAddress38.Size = New System.Drawing.Size(86, 20)
        Me.EmailAddress38.TabIndex = 119
        '
        'Address231
        '
        Me.Address231.Location = New System.Drawing.Point(145, 238)
        Me.Address231.Margin = New System.Windows.Forms.Padding(1)
        Me.Address231.MaxLength = 50
        Me.Address231.Name = "Address231"
        Me.Address231.Size = New System.Drawing.Size(84, 20)
        Me.Address231.TabIndex = 6
        '
        'Address232
        '
        Me.Address232.Location = New System.Drawing.Point(235, 238)
        Me.Address232.Margin = New System.Windows.Forms.Padding(1)
        Me.Address232.MaxLength = 50
        Me.Address232.Name = "Address232"
        Me.Address232.Size = New System.Drawing.Size(90, 20)
        Me.Address232.TabIndex = 21
        '
        'Address233
        '
        Me.Address233.Location = New System.Drawing.Point(331, 238)
        Me.Address233.Margin = New System.Windows.Forms.Padding(1)
        Me.Address233.MaxLength = 50
        Me.Address233.Name = "Address233"
        Me.Address233.Size = New System.Drawing.Size(86, 20)
        Me.Address233.TabIndex = 36
        '
        'City31
        '
        Me.City31.Location = New System.Drawing.Point(145, 260)
        Me.City31.Margin = New System.Windows.Forms.Padding(1)
        Me.City31.MaxLength = 50
        Me.City31.Name = "City31"
        Me.City31.Size = New System.Drawing.Size(84, 20)
        Me.City31.TabIndex = 7
        '
        'City32
        '
        Me.City32.Location = New System.Drawing.Point(235, 260)
        Me.City32.Margin = New System.Windows.Forms.Padding(1)
        Me.City32.MaxLength = 50
        Me.City32.Name = "City32"
        Me.City32.Size = New System.Drawing.Size(90, 20)
        Me.City32.TabIndex = 22
        '
        'City33
        '
        Me.City33.Location = New System.Drawing.Point(331, 260)
        Me.City33.Margin = New System.Windows.Forms.Padding(1)
        Me.City33.MaxLength = 50
        Me.City33.Name = "City33"
        Me.City33.Size = New System.Drawing.Size(86, 20)
        Me.City33.TabIndex = 37
        '
        'State38
        '
        Me.State38.Location = New System.Drawing.Point(792, 282)
        Me.State38.Margin = New System.Windows.Forms.Padding(1)
        Me.State38.MaxLength = 50
        Me.State38.Name = "State38"
        Me.State38.Size = New System.Drawing.Size(86, 20)
        Me.State38.TabIndex = 113
        '
        'State31
        '
        Me.State31.Location = New System.Drawing.Point(145, 282)
        Me.State31.Margin = New System.Windows.Forms.Padding(1)
        Me.State31.MaxLength = 50
        Me.State31.Name = "State31"
        Me.State31.Size = New System.Drawing.Size(84, 20)
        Me.State31.TabIndex = 8
        '
        'City38
        '
        Me.City38.Location = New System.Drawing.Point(792, 260)
        Me.City38.Margin = New System.Windows.Forms.Padding(1)
        Me.City38.MaxLength = 50
        Me.City38.Name = "City38"
        Me.City38.Size = New System.Drawing.Size(86, 20)
        Me.City38.TabIndex = 112
        '
        'State32
        '
        Me.State32.Location = New System.Drawing.Point(235, 282)
        Me.State32.Margin = New System.Windows.Forms.Padding(1)
        Me.State32.MaxLength = 50
        Me.State32.Name = "State32"
        Me.State32.Size = New System.Drawing.Size(90, 20)
        Me.State32.TabIndex = 23
        '
        'Address238
        '
        Me.Address238.Location = New System.Drawing.Point(792, 238)
        Me.Address238.Margin = New System.Windows.Forms.Padding(1)
        Me.Address238.MaxLength = 50
        Me.Address238.Name = "Address238"
        Me.Address238.Size = New System.Drawing.Size(86, 20)
        Me.Address238.TabIndex = 111
        '
        'State33
        '
        Me.State33.Location = New System.Drawing.Point(331, 282)
        Me.State33.Margin = New System.Windows.Forms.Padding(1)
        Me.State33.MaxLength = 50
        Me.State33.Name = "State33"
        Me.State33.Size = New System.Drawing.Size(86, 20)
        Me.State33.TabIndex = 38
        '
        'Address138
        '
        Me.Address138.Location = New System.Drawing.Point(792, 216)
        Me.Address138.Margin = New System.Windows.Forms.Padding(1)
        Me.Address138.MaxLength = 50
        Me.Address138.Name = "Address138"
        Me.Address138.Size = New System.Drawing.Size(86, 20)
        Me.Address138.TabIndex = 110
        '
        'MothersName38
        '
        Me.MothersName38.Location = New System.Drawing.Point(792, 194)
        Me.MothersName38.Margin = New System.Windows.Forms.Padding(1)
        Me.MothersName38.MaxLength = 50
        Me.MothersName38.Name = "MothersName38"
        Me.MothersName38.Size = New System.Drawing.Size(86, 20)
        Me.MothersName38.TabIndex = 109
        '
        'FathersName38
        '
        Me.FathersName38.Location = New System.Drawing.Point(792, 172)
        Me.FathersName38.Margin = New System.Windows.Forms.Padding(1)
        Me.FathersName38.MaxLength = 50
        Me.FathersName38.Name = "FathersName38"
        Me.FathersName38.Size = New System.Drawing.Size(86, 20)
        Me.FathersName38.TabIndex = 108
        '
        'LastName38
        '
        Me.LastName38.Location = New System.Drawing.Point(792, 150)
        Me.LastName38.Margin = New System.Windows.Forms.Padding(1)
        Me.LastName38.MaxLength = 50
        Me.LastName38.Name = "LastName38"
        Me.LastName38.Size = New System.Drawing.Size(86, 20)
        Me.LastName38.TabIndex = 107
        '
        'FirstName38
        '
        Me.FirstName38.Location = New System.Drawing.Point(792, 128)
        Me.FirstName38.Margin = New System.Windows.Forms.Padding(1)
        Me.FirstName38.MaxLength = 50
        Me.FirstName38.Name = "FirstName38"
        Me.FirstName38.Size = New System.Drawing.Size(86, 20)
        Me.FirstName38.TabIndex = 106
        '
        'EmailAddress37
        '
        Me.EmailAddress37.Location = New System.Drawing.Point(700, 414)
        Me.EmailAddress37.Margin = New System.Windows.Forms.Padding(1)
        Me.EmailAddress37.MaxLength = 50
        Me.EmailAddress37.Name = "EmailAddress37"
        Me.EmailAddress37.Size = New System.Drawing.Size(86, 20)
        Me.EmailAddress37.TabIndex = 104
        '
        'State37
        '
        Me.State37.Location = New System.Drawing.Point(700, 282)
        Me.State37.Margin = New System.Windows.Forms.Padding(1)
        Me.State37.MaxLength = 50
        Me.State37.Name = "State37"
        Me.State37.Size = New System.Drawing.Size(86, 20)
        Me.State37.TabIndex = 98
        '
        'EmailAddress31
        '
        Me.EmailAddress31.Location = New System.Drawing.Point(145, 414)
        Me.EmailAddress31.Margin = New System.Windows.Forms.Padding(1)
        Me.EmailAddress31.MaxLength = 50
        Me.EmailAddress31.Name = "EmailAddress31"
        Me.EmailAddress31.Size = New System.Drawing.Size(84, 20)
        Me.EmailAddress31.TabIndex = 14
        '
        'City37
        '
        Me.City37.Location = New System.Drawing.Point(700, 260)
        Me.City37.Margin = New System.Windows.Forms.Padding(1)
        Me.City37.MaxLength = 50
        Me.City37.Name = "City37"
        Me.City37.Size = New System.Drawing.Size(86, 20)
        Me.City37.TabIndex = 97
        '
        'EmailAddress32
        '
        Me.EmailAddress32.Location = New System.Drawing.Point(235, 414)
        Me.EmailAddress32.Margin = New System.Windows.Forms.Padding(1)
        Me.EmailAddress32.MaxLength = 50
        Me.EmailAddress32.Name = "EmailAddress32"
        Me.EmailAddress32.Size = New System.Drawing.Size(90, 20)
        Me.EmailAddress32.TabIndex = 29
        '
        'Address237
        '
        Me.Address237.Location = New System.Drawing.Point(700, 238)
        Me.Address237.Margin = New System.Windows.Forms.Padding(1)
        Me.Address237.MaxLength = 50
        Me.Address237.Name = "Address237"
        Me.Address237.Size = New System.Drawing.Size(86, 20)
        Me.Address237.TabIndex = 96
        '
        'EmailAddress33
        '
        Me.EmailAddress33.Location = New System.Drawing.Point(331, 414)
        Me.EmailAddress33.Margin = New System.Windows.Forms.Padding(1)
        Me.EmailAddress33.MaxLength = 50
        Me.EmailAddress33.Name = "EmailAddress33"
        Me.EmailAddress33.Size = New System.Drawing.Size(86, 20)
        Me.EmailAddress33.TabIndex = 44
        '
        'Address137
        '
        Me.Address137.Location = New System.Drawing.Point(700, 216)
        Me.Address137.Margin = New System.Windows.Forms.Padding(1)
        Me.Address137.MaxLength = 50
        Me.Address137.Name = "Address137"
        Me.Address137.Size = New System.Drawing.Size(86, 20)
        Me.Address137.TabIndex = 95
        '
        'MothersName37
        '
        Me.MothersName37.Location = New System.Drawing.Point(700, 194)
        Me.MothersName37.Margin = New System.Windows.Forms.Padding(1)
        Me.MothersName37.MaxLength = 50
        Me.MothersName37.Name = "MothersName37"
        Me.MothersName37.Size = New System.Drawing.Size(86, 20)
        Me.MothersName37.TabIndex = 94
        '
        'FathersName37
        '
        Me.FathersName37.Location = New System.Drawing.Point(700, 172)
        Me.FathersName37.Margin = New System.Windows.Forms.Padding(1)
        Me.FathersName37.MaxLength = 50
        Me.FathersName37.Name = "FathersName37"
        Me.FathersName37.Size = New System.Drawing.Size(86, 20)
        Me.FathersName37.TabIndex = 93
        '
        'LastName37
        '
        Me.LastName37.Location = New System.Drawing.Point(700, 150)
        Me.LastName37.Margin = New System.Windows.Forms.Padding(1)
        Me.LastName37.MaxLength = 50
        Me.LastName37.Name = "LastName37"
        Me.LastName37.Size = New System.Drawing.Size(86, 20)
        Me.LastName37.TabIndex = 92
        '
        'FirstName37
        '
        Me.FirstName37.Location = New System.Drawing.Point(700, 128)
        Me.FirstName37.Margin = New System.Windows.Forms.Padding(1)
        Me.FirstName37.MaxLength = 50
        Me.FirstName37.Name = "FirstName37"
        Me.FirstName37.Size = New System.Drawing.Size(86, 20)
        Me.FirstName37.TabIndex = 91
        '
        'FirstName34
        '
        Me.FirstName34.Location = New System.Drawing.Point(423, 128)
        Me.FirstName34.Margin = New System.Windows.Forms.Padding(1)
        Me.FirstName34.MaxLength = 50
        Me.FirstName34.Name = "FirstName34"
        Me.FirstName34.Size = New System.Drawing.Size(86, 20)
        Me.FirstName34.TabIndex = 46
        '
        'EmailAddress36
        '
        Me.EmailAddress36.Location = New System.Drawing.Point(608, 414)
        Me.EmailAddress36.Margin = New System.Windows.Forms.Padding(1)
        Me.EmailAddress36.MaxLength = 50
        Me.EmailAddress36.Name = "EmailAddress36"
        Me.EmailAddress36.Size = New System.Drawing.Size(86, 20)
        Me.EmailAddress36.TabIndex = 89
        '
        'LastName34
        '
        Me.LastName34.Location = New System.Drawing.Point(423, 150)
        Me.LastName34.Margin = New System.Windows.Forms.Padding(1)
        Me.LastName34.MaxLength = 50
        Me.LastName34.Name = "LastName34"
        Me.LastName34.Size = New System.Drawing.Size(86, 20)
        Me.LastName34.TabIndex = 47
        '
        'FathersName34
        '
        Me.FathersName34.Location = New System.Drawing.Point(423, 172)
        Me.FathersName34.Margin = New System.Windows.Forms.Padding(1)
        Me.FathersName34.MaxLength = 50
        Me.FathersName34.Name = "FathersName34"
        Me.FathersName34.Size = New System.Drawing.Size(86, 20)
        Me.FathersName34.TabIndex = 48
        '
        'MothersName34
        '
        Me.MothersName34.Location = New System.Drawing.Point(423, 194)
        Me.MothersName34.Margin = New System.Windows.Forms.Padding(1)
        Me.MothersName34.MaxLength = 50
        Me.MothersName34.Name = "MothersName34"
        Me.MothersName34.Size = New System.Drawing.Size(86, 20)
        Me.MothersName34.TabIndex = 49
        '
        'Address134
        '
        Me.Address134.Location = New System.Drawing.Point(423, 216)
        Me.Address134.Margin = New System.Windows.Forms.Padding(1)
        Me.Address134.MaxLength = 50
        Me.Address134.Name = "Address134"
        Me.Address134.Size = New System.Drawing.Size(86, 20)
        Me.Address134.TabIndex = 50
        '
        'Address234
        '
        Me.Address234.Location = New System.Drawing.Point(423, 238)
        Me.Address234.Margin = New System.Windows.Forms.Padding(1)
        Me.Address234.MaxLength = 50
        Me.Address234.Name = "Address234"
        Me.Address234.Size = New System.Drawing.Size(86, 20)
        Me.Address234.TabIndex = 51
        '
        'City34
        '
        Me.City34.Location = New System.Drawing.Point(423, 260)
        Me.City34.Margin = New System.Windows.Forms.Padding(1)
        Me.City34.MaxLength = 50
        Me.City34.Name = "City34"
        Me.City34.Size = New System.Drawing.Size(86, 20)
        Me.City34.TabIndex = 52
        '
        'State36
        '
        Me.State36.Location = New System.Drawing.Point(608, 282)
        Me.State36.Margin = New System.Windows.Forms.Padding(1)
        Me.State36.MaxLength = 50
        Me.State36.Name = "State36"
        Me.State36.Size = New System.Drawing.Size(86, 20)
        Me.State36.TabIndex = 83
        '
        'State34
        '
        Me.State34.Location = New System.Drawing.Point(423, 282)
        Me.State34.Margin = New System.Windows.Forms.Padding(1)
        Me.State34.MaxLength = 50
        Me.State34.Name = "State34"
        Me.State34.Size = New System.Drawing.Size(86, 20)
        Me.State34.TabIndex = 53
        '
        'City36
        '
        Me.City36.Location = New System.Drawing.Point(608, 260)
        Me.City36.Margin = New System.Windows.Forms.Padding(1)
        Me.City36.MaxLength = 50
        Me.City36.Name = "City36"
        Me.City36.Size = New System.Drawing.Size(86, 20)
        Me.City36.TabIndex = 82
        '
        'Address236
        '
        Me.Address236.Location = New System.Drawing.Point(608, 238)
        Me.Address236.Margin = New System.Windows.Forms.Padding(1)
        Me.Address236.MaxLength = 50
        Me.Address236.Name = "Address236"
        Me.Address236.Size = New System.Drawing.Size(86, 20)
        Me.Address236.TabIndex = 81
        '
        'Address136
        '
        Me.Address136.Location = New System.Drawing.Point(608, 216)
        Me.Address136.Margin = New System.Windows.Forms.Padding(1)
        Me.Address136.MaxLength = 50
        Me.Address136.Name = "Address136"
        Me.Address136.Size = New System.Drawing.Size(86, 20)
        Me.Address136.TabIndex = 80
        '
        'MothersName36
        '
        Me.MothersName36.Location = New System.Drawing.Point(608, 194)
        Me.MothersName36.Margin = New System.Windows.Forms.Padding(1)
        Me.MothersName36.MaxLength = 50
        Me.MothersName36.Name = "MothersName36"
        Me.MothersName36.Size = New System.Drawing.Size(86, 20)
        Me.MothersName36.TabIndex = 79
        '
        'FathersName36
        '
        Me.FathersName36.Location = New System.Drawing.Point(608, 172)
        Me.FathersName36.Margin = New System.Windows.Forms.Padding(1)
        Me.FathersName36.MaxLength = 50
        Me.FathersName36.Name = "FathersName36"
        Me.FathersName36.Size = New System.Drawing.Size(86, 20)
        Me.FathersName36.TabIndex = 78
        '
        'LastName36
        '
        Me.LastName36.Location = New System.Drawing.Point(608, 150)
        Me.LastName36.Margin = New System.Windows.Forms.Padding(1)
        Me.LastName36.MaxLength = 50
        Me.LastName36.Name = "LastName36"
        Me.LastName36.Size = New System.Drawing.Size(86, 20)
        Me.LastName36.TabIndex = 77
        '
        'EmailAddress34
        '
        Me.EmailAddress34.Location = New System.Drawing.Point(423, 414)
        Me.EmailAddress34.Margin = New System.Windows.Forms.Padding(1)
        Me.EmailAddress34.MaxLength = 50
        Me.EmailAddress34.Name = "EmailAddress34"
        Me.EmailAddress34.Size = New System.Drawing.Size(86, 20)
        Me.EmailAddress34.TabIndex = 59
        '
        'FirstName36
        '
        Me.FirstName36.Location = New System.Drawing.Point(608, 128)
        Me.FirstName36.Margin = New System.Windows.Forms.Padding(1)
        Me.FirstName36.MaxLength = 50
        Me.FirstName36.Name = "FirstName36"
        Me.FirstName36.Size = New System.Drawing.Size(86, 20)
        Me.FirstName36.TabIndex = 76
        '
        'EmailAddress30
        '
        Me.EmailAddress30.Location = New System.Drawing.Point(976, 414)
        Me.EmailAddress30.MaxLength = 50
        Me.EmailAddress30.Name = "EmailAddress30"
        Me.EmailAddress30.Size = New System.Drawing.Size(86, 20)
        Me.EmailAddress30.TabIndex = 149
        '
        'FirstName35
        '
        Me.FirstName35.Location = New System.Drawing.Point(516, 128)
        Me.FirstName35.Margin = New System.Windows.Forms.Padding(1)
        Me.FirstName35.MaxLength = 50
        Me.FirstName35.Name = "FirstName35"
        Me.FirstName35.Size = New System.Drawing.Size(86, 20)
        Me.FirstName35.TabIndex = 61
        '
        'LastName35
        '
        Me.LastName35.Location = New System.Drawing.Point(516, 150)
        Me.LastName35.Margin = New System.Windows.Forms.Padding(1)
        Me.LastName35.MaxLength = 50
        Me.LastName35.Name = "LastName35"
        Me.LastName35.Size = New System.Drawing.Size(86, 20)
        Me.LastName35.TabIndex = 62
        '
        'FathersName35
        '
        Me.FathersName35.Location = New System.Drawing.Point(516, 172)
        Me.FathersName35.Margin = New System.Windows.Forms.Padding(1)
        Me.FathersName35.MaxLength = 50
        Me.FathersName35.Name = "FathersName35"
        Me.FathersName35.Size = New System.Drawing.Size(86, 20)
        Me.FathersName35.TabIndex = 63
        '
        'MothersName35
        '
        Me.MothersName35.Location = New System.Drawing.Point(516, 194)
        Me.MothersName35.Margin = New System.Windows.Forms.Padding(1)
        Me.MothersName35.MaxLength = 50
        Me.MothersName35.Name = "MothersName35"
        Me.MothersName35.Size = New System.Drawing.Size(86, 20)
        Me.MothersName35.TabIndex = 64
        '
        'Address135
        '
        Me.Address135.Location = New System.Drawing.Point(516, 216)
        Me.Address135.Margin = New System.Windows.Forms.Padding(1)
        Me.Address135.MaxLength = 50
        Me.Address135.Name = "Address135"
        Me.Address135.Size = New System.Drawing.Size(86, 20)
        Me.Address135.TabIndex = 65
        '
        'State30
        '
        Me.State30.Location = New System.Drawing.Point(976, 282)
        Me.State30.MaxLength = 50
        Me.State30.Name = "State30"
        Me.State30.Size = New System.Drawing.Size(86, 20)
        Me.State30.TabIndex = 143
        '
        'Address235
        '
        Me.Address235.Location = New System.Drawing.Point(516, 238)
        Me.Address235.Margin = New System.Windows.Forms.Padding(1)
        Me.Address235.MaxLength = 50
        Me.Address235.Name = "Address235"
        Me.Address235.Size = New System.Drawing.Size(86, 20)
        Me.Address235.TabIndex = 66
        '
        'City30
        '
        Me.City30.Location = New System.Drawing.Point(976, 260)
        Me.City30.MaxLength = 50
        Me.City30.Name = "City30"
        Me.City30.Size = New System.Drawing.Size(86, 20)
        Me.City30.TabIndex = 142
        '
        'City35
        '
        Me.City35.Location = New System.Drawing.Point(516, 260)
        Me.City35.Margin = New System.Windows.Forms.Padding(1)
        Me.City35.MaxLength = 50
        Me.City35.Name = "City35"
        Me.City35.Size = New System.Drawing.Size(86, 20)
        Me.City35.TabIndex = 67
        '
        'Address230
        '
        Me.Address230.Location = New System.Drawing.Point(976, 238)
        Me.Address230.MaxLength = 50
        Me.Address230.Name = "Address230"
        Me.Address230.Size = New System.Drawing.Size(86, 20)
        Me.Address230.TabIndex = 141
        '
        'State35
        '
        Me.State35.Location = New System.Drawing.Point(516, 282)
        Me.State35.Margin = New System.Windows.Forms.Padding(1)
        Me.State35.MaxLength = 50
        Me.State35.Name = "State35"
        Me.State35.Size = New System.Drawing.Size(86, 20)
        Me.State35.TabIndex = 68
        '
        'Address130
        '
        Me.Address130.Location = New System.Drawing.Point(976, 216)
        Me.Address130.MaxLength = 50
        Me.Address130.Name = "Address130"
        Me.Address130.Size = New System.Drawing.Size(86, 20)
        Me.Address130.TabIndex = 140
        '
        'MothersName30
        '
        Me.MothersName30.Location = New System.Drawing.Point(976, 194)
        Me.MothersName30.MaxLength = 50
        Me.MothersName30.Name = "MothersName30"
        Me.MothersName30.Size = New System.Drawing.Size(86, 20)
        Me.MothersName30.TabIndex = 139
        '
        'FathersName30
        '
        Me.FathersName30.Location = New System.Drawing.Point(976, 172)
        Me.FathersName30.MaxLength = 50
        Me.FathersName30.Name = "FathersName30"
        Me.FathersName30.Size = New System.Drawing.Size(86, 20)
        Me.FathersName30.TabIndex = 138
        '
        'LastName30
        '
        Me.LastName30.Location = New System.Drawing.Point(976, 150)
        Me.LastName30.MaxLength = 50
        Me.LastName30.Name = "LastName30"
        Me.LastName30.Size = New System.Drawing.Size(86, 20)
        Me.LastName30.TabIndex = 137
        '
        'FirstName30
        '
        Me.FirstName30.Location = New System.Drawing.Point(976, 128)
        Me.FirstName30.MaxLength = 50
        Me.FirstName30.Name = "FirstName30"
        Me.FirstName30.Size = New System.Drawing.Size(86, 20)
        Me.FirstName30.TabIndex = 136
        '
        'EmailAddress35
        '
        Me.EmailAddress35.Location = New System.Drawing.Point(516, 414)
        Me.EmailAddress35.Margin = New System.Windows.Forms.Padding(1)
        Me.EmailAddress35.MaxLength = 50
        Me.EmailAddress35.Name = "EmailAddress35"
        Me.EmailAddress35.Size = New System.Drawing.Size(86, 20)
        Me.EmailAddress35.TabIndex = 74
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(270, 113)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(16, 16)
        Me.Label56.TabIndex = 338
        Me.Label56.Text = "2"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(358, 113)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(16, 16)
        Me.Label57.TabIndex = 339
        Me.Label57.Text = "3"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(450, 113)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(16, 16)
        Me.Label136.TabIndex = 382
        Me.Label136.Text = "4"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(543, 113)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(16, 16)
        Me.Label137.TabIndex = 397
        Me.Label137.Text = "5"
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.newheaders7
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox10.Location = New System.Drawing.Point(6, 474)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(565, 38)
        Me.PictureBox10.TabIndex = 335
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.newheaders6
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox9.Location = New System.Drawing.Point(2, 69)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(565, 38)
        Me.PictureBox9.TabIndex = 333
        Me.PictureBox9.TabStop = False
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Location = New System.Drawing.Point(19, 351)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(104, 13)
        Me.Label102.TabIndex = 0
        Me.Label102.Text = "Mobile Phone Friend"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Location = New System.Drawing.Point(19, 373)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(103, 13)
        Me.Label103.TabIndex = 0
        Me.Label103.Text = "Home Phone Parent"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Location = New System.Drawing.Point(19, 395)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(106, 13)
        Me.Label104.TabIndex = 0
        Me.Label104.Text = "Mobile Phone Parent"
        '
        'ContactsNextButton
        '
        Me.ContactsNextButton.BackColor = System.Drawing.Color.Transparent
        Me.ContactsNextButton.BackgroundImage = My.Resources.Resources.btn_next
        Me.ContactsNextButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ContactsNextButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ContactsNextButton.FlatAppearance.BorderSize = 0
        Me.ContactsNextButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ContactsNextButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ContactsNextButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ContactsNextButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactsNextButton.Location = New System.Drawing.Point(500, 12)
        Me.ContactsNextButton.Margin = New System.Windows.Forms.Padding(1)
        Me.ContactsNextButton.Name = "ContactsNextButton"
        Me.ContactsNextButton.Size = New System.Drawing.Size(54, 20)
        Me.ContactsNextButton.TabIndex = 240
        Me.ContactsNextButton.UseVisualStyleBackColor = False
        '
        'ContactsPrevButton
        '
        Me.ContactsPrevButton.BackColor = System.Drawing.Color.Transparent
        Me.ContactsPrevButton.BackgroundImage = CType(resources.GetObject("ContactsPrevButton.BackgroundImage"), System.Drawing.Image)
    End Sub
End Class
