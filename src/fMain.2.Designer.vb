Partial Class fMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(26, 10)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 105
        Me.Label1.Text = "EMIS No."
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(166, 196)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1, 90)
        Me.Panel5.TabIndex = 104
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(166, 83)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 98)
        Me.Panel4.TabIndex = 103
        '
        'tbLevel
        '
        Me.tbLevel.Location = New System.Drawing.Point(568, 285)
        Me.tbLevel.Margin = New System.Windows.Forms.Padding(2)
        Me.tbLevel.Name = "tbLevel"
        Me.tbLevel.ReadOnly = True
        Me.tbLevel.Size = New System.Drawing.Size(38, 20)
        Me.tbLevel.TabIndex = 102
        Me.tbLevel.Text = "2"
        Me.tbLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbLOLT
        '
        Me.tbLOLT.Location = New System.Drawing.Point(173, 449)
        Me.tbLOLT.Margin = New System.Windows.Forms.Padding(2)
        Me.tbLOLT.Name = "tbLOLT"
        Me.tbLOLT.ReadOnly = True
        Me.tbLOLT.Size = New System.Drawing.Size(536, 20)
        Me.tbLOLT.TabIndex = 93
        Me.tbLOLT.Text = "Afrikaans,English"
        '
        'tbQuintile
        '
        Me.tbQuintile.BackColor = System.Drawing.SystemColors.Control
        Me.tbQuintile.Location = New System.Drawing.Point(173, 429)
        Me.tbQuintile.Margin = New System.Windows.Forms.Padding(2)
        Me.tbQuintile.MaxLength = 0
        Me.tbQuintile.Name = "tbQuintile"
        Me.tbQuintile.Size = New System.Drawing.Size(52, 20)
        Me.tbQuintile.TabIndex = 2
        Me.tbQuintile.Tag = "min=1,max=5"
        Me.tbQuintile.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbEmail
        '
        Me.tbEmail.Location = New System.Drawing.Point(173, 388)
        Me.tbEmail.Margin = New System.Windows.Forms.Padding(2)
        Me.tbEmail.Name = "tbEmail"
        Me.tbEmail.ReadOnly = True
        Me.tbEmail.Size = New System.Drawing.Size(536, 20)
        Me.tbEmail.TabIndex = 90
        Me.tbEmail.Text = "info@school.example"
        '
        'txtCircuit
        '
        Me.txtCircuit.BackColor = System.Drawing.SystemColors.Control
        Me.txtCircuit.Location = New System.Drawing.Point(173, 367)
        Me.txtCircuit.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCircuit.Name = "txtCircuit"
        Me.txtCircuit.Size = New System.Drawing.Size(536, 20)
        Me.txtCircuit.TabIndex = 1
        '
        'tbRegion
        '
        Me.tbRegion.Location = New System.Drawing.Point(173, 346)
        Me.tbRegion.Margin = New System.Windows.Forms.Padding(2)
        Me.tbRegion.Name = "tbRegion"
        Me.tbRegion.ReadOnly = True
        Me.tbRegion.Size = New System.Drawing.Size(536, 20)
        Me.tbRegion.TabIndex = 88
        '
        'tbMunic
        '
        Me.tbMunic.Location = New System.Drawing.Point(173, 325)
        Me.tbMunic.Margin = New System.Windows.Forms.Padding(2)
        Me.tbMunic.Multiline = True
        Me.tbMunic.Name = "tbMunic"
        Me.tbMunic.ReadOnly = True
        Me.tbMunic.Size = New System.Drawing.Size(536, 20)
        Me.tbMunic.TabIndex = 87
        Me.tbMunic.Text = "Bloemfontein"
        '
        'tbDistrict
        '
        Me.tbDistrict.Location = New System.Drawing.Point(173, 304)
        Me.tbDistrict.Margin = New System.Windows.Forms.Padding(2)
        Me.tbDistrict.Multiline = True
        Me.tbDistrict.Name = "tbDistrict"
        Me.tbDistrict.ReadOnly = True
        Me.tbDistrict.Size = New System.Drawing.Size(536, 20)
        Me.tbDistrict.TabIndex = 86
        Me.tbDistrict.Text = "Motheo"
        '
        'tbProvince
        '
        Me.tbProvince.Location = New System.Drawing.Point(173, 266)
        Me.tbProvince.Margin = New System.Windows.Forms.Padding(2)
        Me.tbProvince.Name = "tbProvince"
        Me.tbProvince.ReadOnly = True
        Me.tbProvince.Size = New System.Drawing.Size(536, 20)
        Me.tbProvince.TabIndex = 85
        Me.tbProvince.Text = "Free State"
        '
        'tbPostCode2
        '
        Me.tbPostCode2.Location = New System.Drawing.Point(173, 248)
        Me.tbPostCode2.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPostCode2.Multiline = True
        Me.tbPostCode2.Name = "tbPostCode2"
        Me.tbPostCode2.ReadOnly = True
        Me.tbPostCode2.Size = New System.Drawing.Size(536, 18)
        Me.tbPostCode2.TabIndex = 84
        '
        'tbTown
        '
        Me.tbTown.Location = New System.Drawing.Point(173, 228)
        Me.tbTown.Margin = New System.Windows.Forms.Padding(2)
        Me.tbTown.Name = "tbTown"
        Me.tbTown.ReadOnly = True
        Me.tbTown.Size = New System.Drawing.Size(536, 20)
        Me.tbTown.TabIndex = 83
        '
        'tbStreet
        '
        Me.tbStreet.Location = New System.Drawing.Point(173, 209)
        Me.tbStreet.Margin = New System.Windows.Forms.Padding(2)
        Me.tbStreet.Name = "tbStreet"
        Me.tbStreet.ReadOnly = True
        Me.tbStreet.Size = New System.Drawing.Size(536, 20)
        Me.tbStreet.TabIndex = 82
        '
        'tbBuilding
        '
        Me.tbBuilding.Location = New System.Drawing.Point(173, 190)
        Me.tbBuilding.Margin = New System.Windows.Forms.Padding(2)
        Me.tbBuilding.Name = "tbBuilding"
        Me.tbBuilding.ReadOnly = True
        Me.tbBuilding.Size = New System.Drawing.Size(536, 20)
        Me.tbBuilding.TabIndex = 81
        '
        'tbPostcode
        '
        Me.tbPostcode.Location = New System.Drawing.Point(173, 162)
        Me.tbPostcode.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPostcode.Name = "tbPostcode"
        Me.tbPostcode.ReadOnly = True
        Me.tbPostcode.Size = New System.Drawing.Size(536, 20)
        Me.tbPostcode.TabIndex = 80
        '
        'tbPostOffice
        '
        Me.tbPostOffice.Location = New System.Drawing.Point(173, 141)
        Me.tbPostOffice.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPostOffice.Name = "tbPostOffice"
        Me.tbPostOffice.ReadOnly = True
        Me.tbPostOffice.Size = New System.Drawing.Size(536, 20)
        Me.tbPostOffice.TabIndex = 79
        '
        'tbPrivatebag
        '
        Me.tbPrivatebag.Location = New System.Drawing.Point(173, 120)
        Me.tbPrivatebag.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPrivatebag.Name = "tbPrivatebag"
        Me.tbPrivatebag.ReadOnly = True
        Me.tbPrivatebag.Size = New System.Drawing.Size(536, 20)
        Me.tbPrivatebag.TabIndex = 78
        '
        'tbPobox
        '
        Me.tbPobox.Location = New System.Drawing.Point(173, 101)
        Me.tbPobox.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPobox.Multiline = True
        Me.tbPobox.Name = "tbPobox"
        Me.tbPobox.ReadOnly = True
        Me.tbPobox.Size = New System.Drawing.Size(536, 18)
        Me.tbPobox.TabIndex = 77
        '
        'tbSapo
        '
        Me.tbSapo.Location = New System.Drawing.Point(173, 82)
        Me.tbSapo.Margin = New System.Windows.Forms.Padding(2)
        Me.tbSapo.Multiline = True
        Me.tbSapo.Name = "tbSapo"
        Me.tbSapo.ReadOnly = True
        Me.tbSapo.Size = New System.Drawing.Size(536, 18)
        Me.tbSapo.TabIndex = 76
        '
        'tbSchoolName
        '
        Me.tbSchoolName.Location = New System.Drawing.Point(172, 28)
        Me.tbSchoolName.Margin = New System.Windows.Forms.Padding(2)
        Me.tbSchoolName.Multiline = True
        Me.tbSchoolName.Name = "tbSchoolName"
        Me.tbSchoolName.ReadOnly = True
        Me.tbSchoolName.Size = New System.Drawing.Size(536, 17)
        Me.tbSchoolName.TabIndex = 75
        Me.tbSchoolName.Text = "Sample School"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(166, 290)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1, 225)
        Me.Panel3.TabIndex = 74
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(13, 7)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1, 505)
        Me.Panel2.TabIndex = 73
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(28, 55)
        Me.Label58.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(91, 13)
        Me.Label58.TabIndex = 72
        Me.Label58.Text = "Postal Address"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(28, 83)
        Me.Label57.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(70, 13)
        Me.Label57.TabIndex = 71
        Me.Label57.Text = "SAPO Village"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(28, 101)
        Me.Label56.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(43, 13)
        Me.Label56.TabIndex = 70
        Me.Label56.Text = "PO Box"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(28, 123)
        Me.Label55.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(62, 13)
        Me.Label55.TabIndex = 69
        Me.Label55.Text = "Private Bag"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(28, 144)
        Me.Label54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(59, 13)
        Me.Label54.TabIndex = 68
        Me.Label54.Text = "Post Office"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(28, 164)
        Me.Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(64, 13)
        Me.Label53.TabIndex = 67
        Me.Label53.Text = "Postal Code"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(28, 192)
        Me.Label52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(44, 13)
        Me.Label52.TabIndex = 66
        Me.Label52.Text = "Building"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(28, 212)
        Me.Label51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(76, 13)
        Me.Label51.TabIndex = 65
        Me.Label51.Text = "Street Address"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(28, 231)
        Me.Label50.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(66, 13)
        Me.Label50.TabIndex = 64
        Me.Label50.Text = "Town or City"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(29, 251)
        Me.Label49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(64, 13)
        Me.Label49.TabIndex = 63
        Me.Label49.Text = "Postal Code"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(30, 269)
        Me.Label48.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(49, 13)
        Me.Label48.TabIndex = 62
        Me.Label48.Text = "Province"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(29, 288)
        Me.Label47.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(69, 13)
        Me.Label47.TabIndex = 61
        Me.Label47.Text = "School Level"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(28, 306)
        Me.Label46.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(96, 13)
        Me.Label46.TabIndex = 60
        Me.Label46.Text = "Educational district"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(29, 327)
        Me.Label45.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(91, 13)
        Me.Label45.TabIndex = 59
        Me.Label45.Text = "Local Municipality"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(28, 348)
        Me.Label44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(95, 13)
        Me.Label44.TabIndex = 58
        Me.Label44.Text = "Educational region"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(28, 369)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(81, 13)
        Me.Label43.TabIndex = 57
        Me.Label43.Text = "Circuit Manager"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(29, 390)
        Me.Label42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(32, 13)
        Me.Label42.TabIndex = 56
        Me.Label42.Text = "Email"
        '
        'lblFees
        '
        Me.lblFees.AutoSize = True
        Me.lblFees.Location = New System.Drawing.Point(29, 476)
        Me.lblFees.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFees.Name = "lblFees"
        Me.lblFees.Size = New System.Drawing.Size(100, 13)
        Me.lblFees.TabIndex = 55
        Me.lblFees.Text = "Fees paying School"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(29, 432)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(127, 13)
        Me.Label40.TabIndex = 54
        Me.Label40.Text = "National Quintile Ranking"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(29, 452)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(82, 13)
        Me.Label39.TabIndex = 53
        Me.Label39.Text = "LOLT of School"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(29, 498)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(96, 13)
        Me.Label37.TabIndex = 51
        Me.Label37.Text = "Location of School"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(120, 55)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(105, 13)
        Me.Label36.TabIndex = 50
        Me.Label36.Text = "Either Section A or B"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(45, 69)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(107, 13)
        Me.Label35.TabIndex = 49
        Me.Label35.Text = "A. Postal Address"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(45, 178)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(119, 13)
        Me.Label34.TabIndex = 48
        Me.Label34.Text = "B. Physical Address"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(185, 289)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(370, 13)
        Me.Label33.TabIndex = 47
        Me.Label33.Text = "[1 = Pre-Primary; 2 = Primary; 3 = Secondary; 4 = Intermediate; 5 = Combined]"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(27, 30)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 13)
        Me.Label24.TabIndex = 38
        Me.Label24.Text = "School Name"
        '
        'gbLocation
        '
        Me.gbLocation.BackColor = System.Drawing.Color.Yellow
        Me.gbLocation.Controls.Add(Me.rbSemiRural)
        Me.gbLocation.Controls.Add(Me.rbRural)
        Me.gbLocation.Controls.Add(Me.rbUrban)
        Me.gbLocation.Location = New System.Drawing.Point(172, 489)
        Me.gbLocation.Margin = New System.Windows.Forms.Padding(2)
        Me.gbLocation.Name = "gbLocation"
        Me.gbLocation.Padding = New System.Windows.Forms.Padding(2)
        Me.gbLocation.Size = New System.Drawing.Size(230, 29)
        Me.gbLocation.TabIndex = 4
        Me.gbLocation.TabStop = False
        '
        'rbSemiRural
        '
        Me.rbSemiRural.AutoSize = True
        Me.rbSemiRural.Location = New System.Drawing.Point(144, 11)
        Me.rbSemiRural.Margin = New System.Windows.Forms.Padding(2)
        Me.rbSemiRural.Name = "rbSemiRural"
        Me.rbSemiRural.Size = New System.Drawing.Size(76, 17)
        Me.rbSemiRural.TabIndex = 2
        Me.rbSemiRural.TabStop = True
        Me.rbSemiRural.Text = "Semi-Rural"
        Me.rbSemiRural.UseVisualStyleBackColor = True
        '
        'rbRural
        '
        Me.rbRural.AutoSize = True
        Me.rbRural.Location = New System.Drawing.Point(83, 11)
        Me.rbRural.Margin = New System.Windows.Forms.Padding(2)
        Me.rbRural.Name = "rbRural"
        Me.rbRural.Size = New System.Drawing.Size(50, 17)
        Me.rbRural.TabIndex = 1
        Me.rbRural.TabStop = True
        Me.rbRural.Text = "Rural"
        Me.rbRural.UseVisualStyleBackColor = True
        '
        'rbUrban
        '
        Me.rbUrban.AutoSize = True
        Me.rbUrban.Location = New System.Drawing.Point(7, 11)
        Me.rbUrban.Margin = New System.Windows.Forms.Padding(2)
        Me.rbUrban.Name = "rbUrban"
        Me.rbUrban.Size = New System.Drawing.Size(54, 17)
        Me.rbUrban.TabIndex = 0
        Me.rbUrban.TabStop = True
        Me.rbUrban.Text = "Urban"
        Me.rbUrban.UseVisualStyleBackColor = True
        '
        'tbForeword
        '
        Me.tbForeword.Controls.Add(Me.Panel6)
        Me.tbForeword.Controls.Add(Me.lblForeword)
        Me.tbForeword.Location = New System.Drawing.Point(4, 22)
        Me.tbForeword.Margin = New System.Windows.Forms.Padding(2)
        Me.tbForeword.Name = "tbForeword"
        Me.tbForeword.Padding = New System.Windows.Forms.Padding(2)
        Me.tbForeword.Size = New System.Drawing.Size(740, 567)
        Me.tbForeword.TabIndex = 39
        Me.tbForeword.Text = "Foreword"
        Me.tbForeword.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.lblCapture)
        Me.Panel6.Controls.Add(Me.txtYear1Gr11Mark)
        Me.Panel6.Controls.Add(Me.txtYear1Gr10Mark)
        Me.Panel6.Controls.Add(Me.txtYear2Gr11Mark)
        Me.Panel6.Controls.Add(Me.txtYear2Gr10Mark)
        Me.Panel6.Controls.Add(Me.txtYear3Gr11Mark)
        Me.Panel6.Controls.Add(Me.txtYear3Gr10Mark)
        Me.Panel6.Controls.Add(Me.TextBox135)
        Me.Panel6.Controls.Add(Me.TextBox136)
        Me.Panel6.Controls.Add(Me.txtYear1Gr12Mark)
        Me.Panel6.Controls.Add(Me.txtYear1Gr9Mark)
        Me.Panel6.Controls.Add(Me.txtYear1Gr8Mark)
        Me.Panel6.Controls.Add(Me.txtYear1Gr7Mark)
        Me.Panel6.Controls.Add(Me.txtYear1Gr6Mark)
        Me.Panel6.Controls.Add(Me.txtPrevYear1High)
        Me.Panel6.Controls.Add(Me.txtYear2Gr12Mark)
        Me.Panel6.Controls.Add(Me.txtYear2Gr9Mark)
        Me.Panel6.Controls.Add(Me.txtYear2Gr8Mark)
        Me.Panel6.Controls.Add(Me.txtYear2Gr7Mark)
        Me.Panel6.Controls.Add(Me.txtYear2Gr6Mark)
        Me.Panel6.Controls.Add(Me.txtPrevYear2High)
        Me.Panel6.Controls.Add(Me.txtYear3Gr12Mark)
        Me.Panel6.Controls.Add(Me.txtYear3Gr9Mark)
        Me.Panel6.Controls.Add(Me.txtYear3Gr8Mark)
        Me.Panel6.Controls.Add(Me.txtYear3Gr7Mark)
        Me.Panel6.Controls.Add(Me.txtYear3Gr6Mark)
        Me.Panel6.Controls.Add(Me.txtPrevYear3High)
        Me.Panel6.Controls.Add(Me.TextBox191)
        Me.Panel6.Controls.Add(Me.TextBox192)
        Me.Panel6.Controls.Add(Me.TextBox193)
        Me.Panel6.Controls.Add(Me.TextBox194)
        Me.Panel6.Controls.Add(Me.TextBox195)
        Me.Panel6.Controls.Add(Me.TextBox196)
        Me.Panel6.Controls.Add(Me.txtYear1Gr5Mark)
        Me.Panel6.Controls.Add(Me.txtYear1Gr4Mark)
        Me.Panel6.Controls.Add(Me.txtYear1Gr3Mark)
        Me.Panel6.Controls.Add(Me.txtYear1Gr2Mark)
        Me.Panel6.Controls.Add(Me.txtYear1Gr1Mark)
        Me.Panel6.Controls.Add(Me.txtPrevYear1Pri)
        Me.Panel6.Controls.Add(Me.txtYear2Gr5Mark)
        Me.Panel6.Controls.Add(Me.txtYear2Gr4Mark)
        Me.Panel6.Controls.Add(Me.txtYear2Gr3Mark)
        Me.Panel6.Controls.Add(Me.txtYear2Gr2Mark)
        Me.Panel6.Controls.Add(Me.txtYear2Gr1Mark)
        Me.Panel6.Controls.Add(Me.txtPrevYear2Pri)
        Me.Panel6.Controls.Add(Me.txtYear3Gr5Mark)
        Me.Panel6.Controls.Add(Me.txtYear3Gr4Mark)
        Me.Panel6.Controls.Add(Me.txtYear3Gr3Mark)
        Me.Panel6.Controls.Add(Me.txtYear3Gr2Mark)
        Me.Panel6.Controls.Add(Me.txtYear3Gr1Mark)
        Me.Panel6.Controls.Add(Me.txtPrevYear3Pri)
        Me.Panel6.Controls.Add(Me.TextBox110)
        Me.Panel6.Controls.Add(Me.TextBox128)
        Me.Panel6.Controls.Add(Me.TextBox129)
        Me.Panel6.Controls.Add(Me.TextBox130)
        Me.Panel6.Controls.Add(Me.TextBox132)
        Me.Panel6.Controls.Add(Me.TextBox133)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Controls.Add(Me.txtForeFuture)
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.lblPrincForeYearFuture)
        Me.Panel6.Controls.Add(Me.txtForeProgress)
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Controls.Add(Me.lblPrincForeYearData)
        Me.Panel6.Controls.Add(Me.txtForeIntro)
        Me.Panel6.Controls.Add(Me.Label10)
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Location = New System.Drawing.Point(18, 26)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(720, 539)
        Me.Panel6.TabIndex = 3
        '
        'txtYear1Gr11Mark
        '
        Me.txtYear1Gr11Mark.BackColor = System.Drawing.SystemColors.Control
        Me.txtYear1Gr11Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear1Gr11Mark.Location = New System.Drawing.Point(620, 120)
        Me.txtYear1Gr11Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear1Gr11Mark.Name = "txtYear1Gr11Mark"
        Me.txtYear1Gr11Mark.ReadOnly = True
        Me.txtYear1Gr11Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear1Gr11Mark.TabIndex = 221
        Me.txtYear1Gr11Mark.Text = "0"
        Me.txtYear1Gr11Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear1Gr10Mark
        '
        Me.txtYear1Gr10Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear1Gr10Mark.Location = New System.Drawing.Point(620, 103)
        Me.txtYear1Gr10Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear1Gr10Mark.Name = "txtYear1Gr10Mark"
        Me.txtYear1Gr10Mark.ReadOnly = True
        Me.txtYear1Gr10Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear1Gr10Mark.TabIndex = 220
        Me.txtYear1Gr10Mark.Text = "0"
        Me.txtYear1Gr10Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear2Gr11Mark
        '
        Me.txtYear2Gr11Mark.BackColor = System.Drawing.SystemColors.Control
        Me.txtYear2Gr11Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear2Gr11Mark.Location = New System.Drawing.Point(540, 120)
        Me.txtYear2Gr11Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear2Gr11Mark.Name = "txtYear2Gr11Mark"
        Me.txtYear2Gr11Mark.ReadOnly = True
        Me.txtYear2Gr11Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear2Gr11Mark.TabIndex = 219
        Me.txtYear2Gr11Mark.Text = "0"
        Me.txtYear2Gr11Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear2Gr10Mark
        '
        Me.txtYear2Gr10Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear2Gr10Mark.Location = New System.Drawing.Point(540, 103)
        Me.txtYear2Gr10Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear2Gr10Mark.Name = "txtYear2Gr10Mark"
        Me.txtYear2Gr10Mark.ReadOnly = True
        Me.txtYear2Gr10Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear2Gr10Mark.TabIndex = 218
        Me.txtYear2Gr10Mark.Text = "0"
        Me.txtYear2Gr10Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear3Gr11Mark
        '
        Me.txtYear3Gr11Mark.BackColor = System.Drawing.SystemColors.Control
        Me.txtYear3Gr11Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear3Gr11Mark.Location = New System.Drawing.Point(460, 120)
        Me.txtYear3Gr11Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear3Gr11Mark.Name = "txtYear3Gr11Mark"
        Me.txtYear3Gr11Mark.ReadOnly = True
        Me.txtYear3Gr11Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear3Gr11Mark.TabIndex = 217
        Me.txtYear3Gr11Mark.Text = "0"
        Me.txtYear3Gr11Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear3Gr10Mark
        '
        Me.txtYear3Gr10Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear3Gr10Mark.Location = New System.Drawing.Point(460, 103)
        Me.txtYear3Gr10Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear3Gr10Mark.Name = "txtYear3Gr10Mark"
        Me.txtYear3Gr10Mark.ReadOnly = True
        Me.txtYear3Gr10Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear3Gr10Mark.TabIndex = 216
        Me.txtYear3Gr10Mark.Text = "0"
        Me.txtYear3Gr10Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox135
        '
        Me.TextBox135.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox135.Location = New System.Drawing.Point(370, 120)
        Me.TextBox135.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.ReadOnly = True
        Me.TextBox135.Size = New System.Drawing.Size(90, 17)
        Me.TextBox135.TabIndex = 215
        Me.TextBox135.Text = "GRADE 11"
        '
        'TextBox136
        '
        Me.TextBox136.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox136.Location = New System.Drawing.Point(370, 103)
        Me.TextBox136.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.ReadOnly = True
        Me.TextBox136.Size = New System.Drawing.Size(90, 17)
        Me.TextBox136.TabIndex = 214
        Me.TextBox136.Text = "GRADE 10"
        '
        'txtYear1Gr12Mark
        '
        Me.txtYear1Gr12Mark.BackColor = System.Drawing.Color.Yellow
        Me.txtYear1Gr12Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear1Gr12Mark.Location = New System.Drawing.Point(620, 137)
        Me.txtYear1Gr12Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear1Gr12Mark.Name = "txtYear1Gr12Mark"
        Me.txtYear1Gr12Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear1Gr12Mark.TabIndex = 213
        Me.txtYear1Gr12Mark.Tag = "min=0,max=100"
        Me.txtYear1Gr12Mark.Text = "0"
        Me.txtYear1Gr12Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear1Gr9Mark
        '
        Me.txtYear1Gr9Mark.BackColor = System.Drawing.SystemColors.Control
        Me.txtYear1Gr9Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear1Gr9Mark.Location = New System.Drawing.Point(620, 86)
        Me.txtYear1Gr9Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear1Gr9Mark.Name = "txtYear1Gr9Mark"
        Me.txtYear1Gr9Mark.ReadOnly = True
        Me.txtYear1Gr9Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear1Gr9Mark.TabIndex = 212
        Me.txtYear1Gr9Mark.Text = "0"
        Me.txtYear1Gr9Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear1Gr8Mark
        '
        Me.txtYear1Gr8Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear1Gr8Mark.Location = New System.Drawing.Point(620, 69)
        Me.txtYear1Gr8Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear1Gr8Mark.Name = "txtYear1Gr8Mark"
        Me.txtYear1Gr8Mark.ReadOnly = True
        Me.txtYear1Gr8Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear1Gr8Mark.TabIndex = 211
        Me.txtYear1Gr8Mark.Text = "0"
        Me.txtYear1Gr8Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear1Gr7Mark
        '
        Me.txtYear1Gr7Mark.BackColor = System.Drawing.SystemColors.Control
        Me.txtYear1Gr7Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear1Gr7Mark.Location = New System.Drawing.Point(283, 169)
        Me.txtYear1Gr7Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear1Gr7Mark.Name = "txtYear1Gr7Mark"
        Me.txtYear1Gr7Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear1Gr7Mark.TabIndex = 208
        Me.txtYear1Gr7Mark.Text = "0"
        Me.txtYear1Gr7Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear1Gr6Mark
        '
        Me.txtYear1Gr6Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear1Gr6Mark.Location = New System.Drawing.Point(283, 152)
        Me.txtYear1Gr6Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear1Gr6Mark.Name = "txtYear1Gr6Mark"
        Me.txtYear1Gr6Mark.ReadOnly = True
        Me.txtYear1Gr6Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear1Gr6Mark.TabIndex = 210
        Me.txtYear1Gr6Mark.Text = "0"
        Me.txtYear1Gr6Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrevYear1High
        '
        Me.txtPrevYear1High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrevYear1High.Location = New System.Drawing.Point(620, 50)
        Me.txtPrevYear1High.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPrevYear1High.Name = "txtPrevYear1High"
        Me.txtPrevYear1High.ReadOnly = True
        Me.txtPrevYear1High.Size = New System.Drawing.Size(80, 19)
        Me.txtPrevYear1High.TabIndex = 209
        Me.txtPrevYear1High.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear2Gr12Mark
        '
        Me.txtYear2Gr12Mark.BackColor = System.Drawing.Color.Yellow
        Me.txtYear2Gr12Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear2Gr12Mark.Location = New System.Drawing.Point(540, 137)
        Me.txtYear2Gr12Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear2Gr12Mark.Name = "txtYear2Gr12Mark"
        Me.txtYear2Gr12Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear2Gr12Mark.TabIndex = 207
        Me.txtYear2Gr12Mark.Tag = "min=0,max=100"
        Me.txtYear2Gr12Mark.Text = "0"
        Me.txtYear2Gr12Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear2Gr9Mark
        '
        Me.txtYear2Gr9Mark.BackColor = System.Drawing.SystemColors.Control
        Me.txtYear2Gr9Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear2Gr9Mark.Location = New System.Drawing.Point(540, 86)
        Me.txtYear2Gr9Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear2Gr9Mark.Name = "txtYear2Gr9Mark"
        Me.txtYear2Gr9Mark.ReadOnly = True
        Me.txtYear2Gr9Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear2Gr9Mark.TabIndex = 206
        Me.txtYear2Gr9Mark.Text = "0"
        Me.txtYear2Gr9Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear2Gr8Mark
        '
        Me.txtYear2Gr8Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear2Gr8Mark.Location = New System.Drawing.Point(540, 69)
        Me.txtYear2Gr8Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear2Gr8Mark.Name = "txtYear2Gr8Mark"
        Me.txtYear2Gr8Mark.ReadOnly = True
        Me.txtYear2Gr8Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear2Gr8Mark.TabIndex = 205
        Me.txtYear2Gr8Mark.Text = "0"
        Me.txtYear2Gr8Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear2Gr7Mark
        '
        Me.txtYear2Gr7Mark.BackColor = System.Drawing.SystemColors.Control
        Me.txtYear2Gr7Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear2Gr7Mark.Location = New System.Drawing.Point(203, 169)
        Me.txtYear2Gr7Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear2Gr7Mark.Name = "txtYear2Gr7Mark"
        Me.txtYear2Gr7Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear2Gr7Mark.TabIndex = 202
        Me.txtYear2Gr7Mark.Text = "0"
        Me.txtYear2Gr7Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear2Gr6Mark
        '
        Me.txtYear2Gr6Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear2Gr6Mark.Location = New System.Drawing.Point(203, 152)
        Me.txtYear2Gr6Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear2Gr6Mark.Name = "txtYear2Gr6Mark"
        Me.txtYear2Gr6Mark.ReadOnly = True
        Me.txtYear2Gr6Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear2Gr6Mark.TabIndex = 204
        Me.txtYear2Gr6Mark.Text = "0"
        Me.txtYear2Gr6Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrevYear2High
        '
        Me.txtPrevYear2High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrevYear2High.Location = New System.Drawing.Point(540, 50)
        Me.txtPrevYear2High.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPrevYear2High.Name = "txtPrevYear2High"
        Me.txtPrevYear2High.ReadOnly = True
        Me.txtPrevYear2High.Size = New System.Drawing.Size(80, 19)
        Me.txtPrevYear2High.TabIndex = 203
        Me.txtPrevYear2High.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear3Gr12Mark
        '
        Me.txtYear3Gr12Mark.BackColor = System.Drawing.Color.Yellow
        Me.txtYear3Gr12Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear3Gr12Mark.Location = New System.Drawing.Point(460, 137)
        Me.txtYear3Gr12Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear3Gr12Mark.Name = "txtYear3Gr12Mark"
        Me.txtYear3Gr12Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear3Gr12Mark.TabIndex = 201
        Me.txtYear3Gr12Mark.Tag = "min=0,max=100"
        Me.txtYear3Gr12Mark.Text = "0"
        Me.txtYear3Gr12Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear3Gr9Mark
        '
        Me.txtYear3Gr9Mark.BackColor = System.Drawing.SystemColors.Control
        Me.txtYear3Gr9Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear3Gr9Mark.Location = New System.Drawing.Point(460, 86)
        Me.txtYear3Gr9Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear3Gr9Mark.Name = "txtYear3Gr9Mark"
        Me.txtYear3Gr9Mark.ReadOnly = True
        Me.txtYear3Gr9Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear3Gr9Mark.TabIndex = 200
        Me.txtYear3Gr9Mark.Text = "0"
        Me.txtYear3Gr9Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear3Gr8Mark
        '
        Me.txtYear3Gr8Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear3Gr8Mark.Location = New System.Drawing.Point(460, 69)
        Me.txtYear3Gr8Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear3Gr8Mark.Name = "txtYear3Gr8Mark"
        Me.txtYear3Gr8Mark.ReadOnly = True
        Me.txtYear3Gr8Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear3Gr8Mark.TabIndex = 199
        Me.txtYear3Gr8Mark.Text = "0"
        Me.txtYear3Gr8Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear3Gr7Mark
        '
        Me.txtYear3Gr7Mark.BackColor = System.Drawing.SystemColors.Control
        Me.txtYear3Gr7Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear3Gr7Mark.Location = New System.Drawing.Point(123, 169)
        Me.txtYear3Gr7Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear3Gr7Mark.Name = "txtYear3Gr7Mark"
        Me.txtYear3Gr7Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear3Gr7Mark.TabIndex = 190
        Me.txtYear3Gr7Mark.Text = "0"
        Me.txtYear3Gr7Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear3Gr6Mark
        '
        Me.txtYear3Gr6Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear3Gr6Mark.Location = New System.Drawing.Point(123, 152)
        Me.txtYear3Gr6Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear3Gr6Mark.Name = "txtYear3Gr6Mark"
        Me.txtYear3Gr6Mark.ReadOnly = True
        Me.txtYear3Gr6Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear3Gr6Mark.TabIndex = 198
        Me.txtYear3Gr6Mark.Text = "0"
        Me.txtYear3Gr6Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrevYear3High
        '
        Me.txtPrevYear3High.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrevYear3High.Location = New System.Drawing.Point(460, 50)
        Me.txtPrevYear3High.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPrevYear3High.Name = "txtPrevYear3High"
        Me.txtPrevYear3High.ReadOnly = True
        Me.txtPrevYear3High.Size = New System.Drawing.Size(80, 19)
        Me.txtPrevYear3High.TabIndex = 197
        Me.txtPrevYear3High.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox191
        '
        Me.TextBox191.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox191.Location = New System.Drawing.Point(370, 137)
        Me.TextBox191.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.ReadOnly = True
        Me.TextBox191.Size = New System.Drawing.Size(90, 17)
        Me.TextBox191.TabIndex = 196
        Me.TextBox191.Text = "GRADE 12"
        '
        'TextBox192
        '
        Me.TextBox192.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox192.Location = New System.Drawing.Point(370, 86)
        Me.TextBox192.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.ReadOnly = True
        Me.TextBox192.Size = New System.Drawing.Size(90, 17)
        Me.TextBox192.TabIndex = 195
        Me.TextBox192.Text = "GRADE 9"
        '
        'TextBox193
        '
        Me.TextBox193.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox193.Location = New System.Drawing.Point(370, 69)
        Me.TextBox193.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.ReadOnly = True
        Me.TextBox193.Size = New System.Drawing.Size(90, 17)
        Me.TextBox193.TabIndex = 194
        Me.TextBox193.Text = "GRADE 8"
        '
        'TextBox194
        '
        Me.TextBox194.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox194.Location = New System.Drawing.Point(33, 169)
        Me.TextBox194.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.ReadOnly = True
        Me.TextBox194.Size = New System.Drawing.Size(90, 17)
        Me.TextBox194.TabIndex = 193
        Me.TextBox194.Text = "GRADE 7"
        '
        'TextBox195
        '
        Me.TextBox195.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox195.Location = New System.Drawing.Point(33, 152)
        Me.TextBox195.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.ReadOnly = True
        Me.TextBox195.Size = New System.Drawing.Size(90, 17)
        Me.TextBox195.TabIndex = 192
        Me.TextBox195.Text = "GRADE 6"
        '
        'TextBox196
        '
        Me.TextBox196.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox196.Location = New System.Drawing.Point(370, 50)
        Me.TextBox196.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.ReadOnly = True
        Me.TextBox196.Size = New System.Drawing.Size(90, 19)
        Me.TextBox196.TabIndex = 191
        '
        'txtYear1Gr5Mark
        '
        Me.txtYear1Gr5Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear1Gr5Mark.Location = New System.Drawing.Point(283, 135)
        Me.txtYear1Gr5Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear1Gr5Mark.Name = "txtYear1Gr5Mark"
        Me.txtYear1Gr5Mark.ReadOnly = True
        Me.txtYear1Gr5Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear1Gr5Mark.TabIndex = 189
        Me.txtYear1Gr5Mark.Text = "0"
        Me.txtYear1Gr5Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear1Gr4Mark
        '
        Me.txtYear1Gr4Mark.BackColor = System.Drawing.SystemColors.Control
        Me.txtYear1Gr4Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear1Gr4Mark.Location = New System.Drawing.Point(283, 118)
        Me.txtYear1Gr4Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear1Gr4Mark.Name = "txtYear1Gr4Mark"
        Me.txtYear1Gr4Mark.ReadOnly = True
        Me.txtYear1Gr4Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear1Gr4Mark.TabIndex = 188
        Me.txtYear1Gr4Mark.Text = "0"
        Me.txtYear1Gr4Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear1Gr3Mark
        '
        Me.txtYear1Gr3Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear1Gr3Mark.Location = New System.Drawing.Point(283, 101)
        Me.txtYear1Gr3Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear1Gr3Mark.Name = "txtYear1Gr3Mark"
        Me.txtYear1Gr3Mark.ReadOnly = True
        Me.txtYear1Gr3Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear1Gr3Mark.TabIndex = 187
        Me.txtYear1Gr3Mark.Text = "0"
        Me.txtYear1Gr3Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear1Gr2Mark
        '
        Me.txtYear1Gr2Mark.BackColor = System.Drawing.SystemColors.Control
        Me.txtYear1Gr2Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear1Gr2Mark.Location = New System.Drawing.Point(283, 84)
        Me.txtYear1Gr2Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear1Gr2Mark.Name = "txtYear1Gr2Mark"
        Me.txtYear1Gr2Mark.ReadOnly = True
        Me.txtYear1Gr2Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear1Gr2Mark.TabIndex = 184
        Me.txtYear1Gr2Mark.Text = "0"
        Me.txtYear1Gr2Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear1Gr1Mark
        '
        Me.txtYear1Gr1Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear1Gr1Mark.Location = New System.Drawing.Point(283, 67)
        Me.txtYear1Gr1Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear1Gr1Mark.Name = "txtYear1Gr1Mark"
        Me.txtYear1Gr1Mark.ReadOnly = True
        Me.txtYear1Gr1Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear1Gr1Mark.TabIndex = 186
        Me.txtYear1Gr1Mark.Text = "0"
        Me.txtYear1Gr1Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrevYear1Pri
        '
        Me.txtPrevYear1Pri.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrevYear1Pri.Location = New System.Drawing.Point(283, 48)
        Me.txtPrevYear1Pri.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPrevYear1Pri.Name = "txtPrevYear1Pri"
        Me.txtPrevYear1Pri.ReadOnly = True
        Me.txtPrevYear1Pri.Size = New System.Drawing.Size(80, 19)
        Me.txtPrevYear1Pri.TabIndex = 185
        Me.txtPrevYear1Pri.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear2Gr5Mark
        '
        Me.txtYear2Gr5Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear2Gr5Mark.Location = New System.Drawing.Point(203, 135)
        Me.txtYear2Gr5Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear2Gr5Mark.Name = "txtYear2Gr5Mark"
        Me.txtYear2Gr5Mark.ReadOnly = True
        Me.txtYear2Gr5Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear2Gr5Mark.TabIndex = 183
        Me.txtYear2Gr5Mark.Text = "0"
        Me.txtYear2Gr5Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear2Gr4Mark
        '
        Me.txtYear2Gr4Mark.BackColor = System.Drawing.SystemColors.Control
        Me.txtYear2Gr4Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear2Gr4Mark.Location = New System.Drawing.Point(203, 118)
        Me.txtYear2Gr4Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear2Gr4Mark.Name = "txtYear2Gr4Mark"
        Me.txtYear2Gr4Mark.ReadOnly = True
        Me.txtYear2Gr4Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear2Gr4Mark.TabIndex = 182
        Me.txtYear2Gr4Mark.Text = "0"
        Me.txtYear2Gr4Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear2Gr3Mark
        '
        Me.txtYear2Gr3Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear2Gr3Mark.Location = New System.Drawing.Point(203, 101)
        Me.txtYear2Gr3Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear2Gr3Mark.Name = "txtYear2Gr3Mark"
        Me.txtYear2Gr3Mark.ReadOnly = True
        Me.txtYear2Gr3Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear2Gr3Mark.TabIndex = 181
        Me.txtYear2Gr3Mark.Text = "0"
        Me.txtYear2Gr3Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear2Gr2Mark
        '
        Me.txtYear2Gr2Mark.BackColor = System.Drawing.SystemColors.Control
        Me.txtYear2Gr2Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear2Gr2Mark.Location = New System.Drawing.Point(203, 84)
        Me.txtYear2Gr2Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear2Gr2Mark.Name = "txtYear2Gr2Mark"
        Me.txtYear2Gr2Mark.ReadOnly = True
        Me.txtYear2Gr2Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear2Gr2Mark.TabIndex = 178
        Me.txtYear2Gr2Mark.Text = "0"
        Me.txtYear2Gr2Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear2Gr1Mark
        '
        Me.txtYear2Gr1Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear2Gr1Mark.Location = New System.Drawing.Point(203, 67)
        Me.txtYear2Gr1Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear2Gr1Mark.Name = "txtYear2Gr1Mark"
        Me.txtYear2Gr1Mark.ReadOnly = True
        Me.txtYear2Gr1Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear2Gr1Mark.TabIndex = 180
        Me.txtYear2Gr1Mark.Text = "0"
        Me.txtYear2Gr1Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrevYear2Pri
        '
        Me.txtPrevYear2Pri.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrevYear2Pri.Location = New System.Drawing.Point(203, 48)
        Me.txtPrevYear2Pri.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPrevYear2Pri.Name = "txtPrevYear2Pri"
        Me.txtPrevYear2Pri.ReadOnly = True
        Me.txtPrevYear2Pri.Size = New System.Drawing.Size(80, 19)
        Me.txtPrevYear2Pri.TabIndex = 179
        Me.txtPrevYear2Pri.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear3Gr5Mark
        '
        Me.txtYear3Gr5Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear3Gr5Mark.Location = New System.Drawing.Point(123, 135)
        Me.txtYear3Gr5Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear3Gr5Mark.Name = "txtYear3Gr5Mark"
        Me.txtYear3Gr5Mark.ReadOnly = True
        Me.txtYear3Gr5Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear3Gr5Mark.TabIndex = 177
        Me.txtYear3Gr5Mark.Text = "0"
        Me.txtYear3Gr5Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear3Gr4Mark
        '
        Me.txtYear3Gr4Mark.BackColor = System.Drawing.SystemColors.Control
        Me.txtYear3Gr4Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear3Gr4Mark.Location = New System.Drawing.Point(123, 118)
        Me.txtYear3Gr4Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear3Gr4Mark.Name = "txtYear3Gr4Mark"
        Me.txtYear3Gr4Mark.ReadOnly = True
        Me.txtYear3Gr4Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear3Gr4Mark.TabIndex = 176
        Me.txtYear3Gr4Mark.Text = "0"
        Me.txtYear3Gr4Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear3Gr3Mark
        '
        Me.txtYear3Gr3Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear3Gr3Mark.Location = New System.Drawing.Point(123, 101)
        Me.txtYear3Gr3Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear3Gr3Mark.Name = "txtYear3Gr3Mark"
        Me.txtYear3Gr3Mark.ReadOnly = True
        Me.txtYear3Gr3Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear3Gr3Mark.TabIndex = 175
        Me.txtYear3Gr3Mark.Text = "0"
        Me.txtYear3Gr3Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear3Gr2Mark
        '
        Me.txtYear3Gr2Mark.BackColor = System.Drawing.SystemColors.Control
        Me.txtYear3Gr2Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear3Gr2Mark.Location = New System.Drawing.Point(123, 84)
        Me.txtYear3Gr2Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear3Gr2Mark.Name = "txtYear3Gr2Mark"
        Me.txtYear3Gr2Mark.ReadOnly = True
        Me.txtYear3Gr2Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear3Gr2Mark.TabIndex = 166
        Me.txtYear3Gr2Mark.Text = "0"
        Me.txtYear3Gr2Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYear3Gr1Mark
        '
        Me.txtYear3Gr1Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYear3Gr1Mark.Location = New System.Drawing.Point(123, 67)
        Me.txtYear3Gr1Mark.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYear3Gr1Mark.Name = "txtYear3Gr1Mark"
        Me.txtYear3Gr1Mark.ReadOnly = True
        Me.txtYear3Gr1Mark.Size = New System.Drawing.Size(80, 17)
        Me.txtYear3Gr1Mark.TabIndex = 174
        Me.txtYear3Gr1Mark.Text = "0"
        Me.txtYear3Gr1Mark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrevYear3Pri
        '
        Me.txtPrevYear3Pri.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrevYear3Pri.Location = New System.Drawing.Point(123, 48)
        Me.txtPrevYear3Pri.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPrevYear3Pri.Name = "txtPrevYear3Pri"
        Me.txtPrevYear3Pri.ReadOnly = True
        Me.txtPrevYear3Pri.Size = New System.Drawing.Size(80, 19)
        Me.txtPrevYear3Pri.TabIndex = 173
        Me.txtPrevYear3Pri.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox110
        '
        Me.TextBox110.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox110.Location = New System.Drawing.Point(33, 135)
        Me.TextBox110.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.ReadOnly = True
        Me.TextBox110.Size = New System.Drawing.Size(90, 17)
        Me.TextBox110.TabIndex = 172
        Me.TextBox110.Text = "GRADE 5"
        '
        'TextBox128
        '
        Me.TextBox128.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox128.Location = New System.Drawing.Point(33, 118)
        Me.TextBox128.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.ReadOnly = True
        Me.TextBox128.Size = New System.Drawing.Size(90, 17)
        Me.TextBox128.TabIndex = 171
        Me.TextBox128.Text = "GRADE 4"
        '
        'TextBox129
        '
        Me.TextBox129.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox129.Location = New System.Drawing.Point(33, 101)
        Me.TextBox129.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.ReadOnly = True
        Me.TextBox129.Size = New System.Drawing.Size(90, 17)
        Me.TextBox129.TabIndex = 170
        Me.TextBox129.Text = "GRADE 3"
        '
        'TextBox130
        '
        Me.TextBox130.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox130.Location = New System.Drawing.Point(33, 84)
        Me.TextBox130.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox130.Name = "TextBox130"
    End Sub

End Class
