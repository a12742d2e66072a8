Partial Class fMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgSAchievement.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSAchievement.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgSAchievement.Location = New System.Drawing.Point(5, 47)
        Me.dgSAchievement.Margin = New System.Windows.Forms.Padding(2)
        Me.dgSAchievement.Name = "dgSAchievement"
        Me.dgSAchievement.RowHeadersVisible = False
        Me.dgSAchievement.RowTemplate.Height = 24
        Me.dgSAchievement.Size = New System.Drawing.Size(731, 514)
        Me.dgSAchievement.TabIndex = 126
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "SubjectName"
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn64.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewTextBoxColumn64.HeaderText = "Subject"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        Me.DataGridViewTextBoxColumn64.Width = 180
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "Target"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.Yellow
        Me.DataGridViewTextBoxColumn65.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridViewTextBoxColumn65.HeaderText = "Average target of School"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.Width = 66
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "c0_30"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn66.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn66.HeaderText = "Below 30%"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        Me.DataGridViewTextBoxColumn66.Width = 50
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "c30_40"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn67.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewTextBoxColumn67.HeaderText = "30-40%"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        Me.DataGridViewTextBoxColumn67.Width = 52
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "C40_50"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn68.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn68.HeaderText = "40-50%"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        Me.DataGridViewTextBoxColumn68.Width = 52
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "C50_60"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn69.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn69.HeaderText = "50-60%"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        Me.DataGridViewTextBoxColumn69.Width = 52
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "c60_70"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn70.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn70.HeaderText = "60-70%"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        Me.DataGridViewTextBoxColumn70.Width = 52
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "c70_80"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn71.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewTextBoxColumn71.HeaderText = "70-80%"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        Me.DataGridViewTextBoxColumn71.Width = 52
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "c80_90"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn72.DefaultCellStyle = DataGridViewCellStyle46
        Me.DataGridViewTextBoxColumn72.HeaderText = "80-90%"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        Me.DataGridViewTextBoxColumn72.Width = 52
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "c90_100"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn73.DefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridViewTextBoxColumn73.HeaderText = "90-100%"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        Me.DataGridViewTextBoxColumn73.Width = 55
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "Performance"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn74.DefaultCellStyle = DataGridViewCellStyle48
        Me.DataGridViewTextBoxColumn74.HeaderText = "Average Performance"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        Me.DataGridViewTextBoxColumn74.Width = 68
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "SubjectCode"
        Me.DataGridViewTextBoxColumn75.HeaderText = "SubjectCode"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.Visible = False
        '
        'TextBox119
        '
        Me.TextBox119.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox119.Location = New System.Drawing.Point(5, 9)
        Me.TextBox119.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.ReadOnly = True
        Me.TextBox119.Size = New System.Drawing.Size(732, 23)
        Me.TextBox119.TabIndex = 125
        Me.TextBox119.Text = "Achievement per subject: Senoir Phase"
        '
        'TextBox120
        '
        Me.TextBox120.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox120.Location = New System.Drawing.Point(5, 29)
        Me.TextBox120.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.ReadOnly = True
        Me.TextBox120.Size = New System.Drawing.Size(30, 19)
        Me.TextBox120.TabIndex = 124
        Me.TextBox120.Text = "4.4.3"
        '
        'TextBox123
        '
        Me.TextBox123.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox123.Location = New System.Drawing.Point(34, 29)
        Me.TextBox123.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.ReadOnly = True
        Me.TextBox123.Size = New System.Drawing.Size(704, 19)
        Me.TextBox123.TabIndex = 123
        Me.TextBox123.Text = "(Based on Final Results please complete the number of learners who achieved withi" & _
            "n the % ranges below )"
        '
        'tpFETGood
        '
        Me.tpFETGood.Controls.Add(Me.dgFETGood)
        Me.tpFETGood.Controls.Add(Me.TextBox99)
        Me.tpFETGood.Controls.Add(Me.TextBox100)
        Me.tpFETGood.Controls.Add(Me.TextBox102)
        Me.tpFETGood.Location = New System.Drawing.Point(4, 22)
        Me.tpFETGood.Margin = New System.Windows.Forms.Padding(2)
        Me.tpFETGood.Name = "tpFETGood"
        Me.tpFETGood.Padding = New System.Windows.Forms.Padding(2)
        Me.tpFETGood.Size = New System.Drawing.Size(740, 567)
        Me.tpFETGood.TabIndex = 49
        Me.tpFETGood.Text = "FETGood"
        Me.tpFETGood.UseVisualStyleBackColor = True
        '
        'dgFETGood
        '
        Me.dgFETGood.AllowUserToAddRows = False
        Me.dgFETGood.AllowUserToDeleteRows = False
        Me.dgFETGood.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgFETGood.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgFETGood.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgFETGood.Location = New System.Drawing.Point(4, 50)
        Me.dgFETGood.Margin = New System.Windows.Forms.Padding(2)
        Me.dgFETGood.Name = "dgFETGood"
        Me.dgFETGood.RowHeadersVisible = False
        Me.dgFETGood.RowTemplate.Height = 24
        Me.dgFETGood.Size = New System.Drawing.Size(731, 479)
        Me.dgFETGood.TabIndex = 118
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "GradeID"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Grade"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 50
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "SubjectName"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Subjects"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 180
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Reason"
        DataGridViewCellStyle56.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle56.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle56
        Me.DataGridViewTextBoxColumn14.HeaderText = "Specify reasons for good performance ( e.g. differentiated enrichments programmes" & _
            ")"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 500
        '
        'SubjectCode
        '
        Me.SubjectCode.DataPropertyName = "SubjectCode"
        Me.SubjectCode.HeaderText = "Column1"
        Me.SubjectCode.Name = "SubjectCode"
        Me.SubjectCode.Visible = False
        '
        'TextBox99
        '
        Me.TextBox99.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox99.Location = New System.Drawing.Point(4, 12)
        Me.TextBox99.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.ReadOnly = True
        Me.TextBox99.Size = New System.Drawing.Size(732, 23)
        Me.TextBox99.TabIndex = 117
        Me.TextBox99.Text = "4.5 FET Band"
        '
        'TextBox100
        '
        Me.TextBox100.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100.Location = New System.Drawing.Point(4, 32)
        Me.TextBox100.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.ReadOnly = True
        Me.TextBox100.Size = New System.Drawing.Size(30, 19)
        Me.TextBox100.TabIndex = 116
        Me.TextBox100.Text = "4.5.1"
        '
        'TextBox102
        '
        Me.TextBox102.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox102.Location = New System.Drawing.Point(33, 32)
        Me.TextBox102.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.ReadOnly = True
        Me.TextBox102.Size = New System.Drawing.Size(704, 19)
        Me.TextBox102.TabIndex = 115
        Me.TextBox102.Text = "List all subjects where there is good performance (above provincial average) for t" & _
            "he overall academic year."
        '
        'tpFETPoor
        '
        Me.tpFETPoor.Controls.Add(Me.dgFETPoor)
        Me.tpFETPoor.Controls.Add(Me.TextBox106)
        Me.tpFETPoor.Controls.Add(Me.TextBox111)
        Me.tpFETPoor.Location = New System.Drawing.Point(4, 22)
        Me.tpFETPoor.Margin = New System.Windows.Forms.Padding(2)
        Me.tpFETPoor.Name = "tpFETPoor"
        Me.tpFETPoor.Padding = New System.Windows.Forms.Padding(2)
        Me.tpFETPoor.Size = New System.Drawing.Size(740, 567)
        Me.tpFETPoor.TabIndex = 50
        Me.tpFETPoor.Text = "FETPoor"
        Me.tpFETPoor.UseVisualStyleBackColor = True
        '
        'dgFETPoor
        '
        Me.dgFETPoor.AllowUserToAddRows = False
        Me.dgFETPoor.AllowUserToDeleteRows = False
        Me.dgFETPoor.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.dgFETPoor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgFETPoor.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgFETPoor.Location = New System.Drawing.Point(6, 32)
        Me.dgFETPoor.Margin = New System.Windows.Forms.Padding(2)
        Me.dgFETPoor.Name = "dgFETPoor"
        Me.dgFETPoor.RowHeadersVisible = False
        Me.dgFETPoor.RowTemplate.Height = 24
        Me.dgFETPoor.Size = New System.Drawing.Size(731, 525)
        Me.dgFETPoor.TabIndex = 116
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "GradeID"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Gr"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 25
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "SubjectName"
        DataGridViewCellStyle59.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle59
        Me.DataGridViewTextBoxColumn33.HeaderText = "Subject"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Challenges"
        DataGridViewCellStyle60.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle60
        Me.DataGridViewTextBoxColumn34.HeaderText = "Describe the challenges contributing towards poor performance.(Specify actual sect" & _
            "ion of the work that is problematic)"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Width = 150
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Reasons"
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle61.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle61
        Me.DataGridViewTextBoxColumn35.HeaderText = "Provide valid reasons for poor performance"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 150
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Resources"
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle62.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle62
        Me.DataGridViewTextBoxColumn36.HeaderText = "List available resources for all learners."
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 150
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Utilization"
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle63.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle63
        Me.DataGridViewTextBoxColumn37.HeaderText = "Describe the extent of resource Utilization"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Width = 150
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "SubjectCode"
        Me.DataGridViewTextBoxColumn38.HeaderText = "SubjectCode"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Visible = False
        '
        'TextBox106
        '
        Me.TextBox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox106.Location = New System.Drawing.Point(6, 15)
        Me.TextBox106.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.Size = New System.Drawing.Size(30, 19)
        Me.TextBox106.TabIndex = 115
        Me.TextBox106.Text = "4.5.2"
        '
        'TextBox111
        '
        Me.TextBox111.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(34, 15)
        Me.TextBox111.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.ReadOnly = True
        Me.TextBox111.Size = New System.Drawing.Size(704, 19)
        Me.TextBox111.TabIndex = 114
        Me.TextBox111.Text = "List of Subjects where there is poor performance"
        '
        'tpFETAchievement
        '
        Me.tpFETAchievement.Controls.Add(Me.dgFETAchievement)
        Me.tpFETAchievement.Controls.Add(Me.TextBox124)
        Me.tpFETAchievement.Controls.Add(Me.TextBox125)
        Me.tpFETAchievement.Controls.Add(Me.TextBox126)
        Me.tpFETAchievement.Location = New System.Drawing.Point(4, 22)
        Me.tpFETAchievement.Margin = New System.Windows.Forms.Padding(2)
        Me.tpFETAchievement.Name = "tpFETAchievement"
        Me.tpFETAchievement.Padding = New System.Windows.Forms.Padding(2)
        Me.tpFETAchievement.Size = New System.Drawing.Size(740, 567)
        Me.tpFETAchievement.TabIndex = 54
        Me.tpFETAchievement.Text = "FETAchievement"
        Me.tpFETAchievement.UseVisualStyleBackColor = True
        '
        'dgFETAchievement
        '
        Me.dgFETAchievement.AllowUserToAddRows = False
        Me.dgFETAchievement.AllowUserToDeleteRows = False
        Me.dgFETAchievement.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgFETAchievement.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgFETAchievement.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgFETAchievement.Location = New System.Drawing.Point(5, 47)
        Me.dgFETAchievement.Margin = New System.Windows.Forms.Padding(2)
        Me.dgFETAchievement.Name = "dgFETAchievement"
        Me.dgFETAchievement.RowHeadersVisible = False
        Me.dgFETAchievement.RowTemplate.Height = 24
        Me.dgFETAchievement.Size = New System.Drawing.Size(731, 514)
        Me.dgFETAchievement.TabIndex = 126
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "SubjectName"
        DataGridViewCellStyle64.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn76.DefaultCellStyle = DataGridViewCellStyle64
        Me.DataGridViewTextBoxColumn76.HeaderText = "Subject"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.ReadOnly = True
        Me.DataGridViewTextBoxColumn76.Width = 180
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "Target"
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle65.BackColor = System.Drawing.Color.Yellow
        Me.DataGridViewTextBoxColumn77.DefaultCellStyle = DataGridViewCellStyle65
        Me.DataGridViewTextBoxColumn77.HeaderText = "Average target of School"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.Width = 66
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "c0_30"
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle66.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn78.DefaultCellStyle = DataGridViewCellStyle66
        Me.DataGridViewTextBoxColumn78.HeaderText = "Below 30%"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.ReadOnly = True
        Me.DataGridViewTextBoxColumn78.Width = 50
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "c30_40"
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle67.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn79.DefaultCellStyle = DataGridViewCellStyle67
        Me.DataGridViewTextBoxColumn79.HeaderText = "30-40%"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.ReadOnly = True
        Me.DataGridViewTextBoxColumn79.Width = 52
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "C40_50"
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle68.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn80.DefaultCellStyle = DataGridViewCellStyle68
        Me.DataGridViewTextBoxColumn80.HeaderText = "40-50%"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.ReadOnly = True
        Me.DataGridViewTextBoxColumn80.Width = 52
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "C50_60"
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle69.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn81.DefaultCellStyle = DataGridViewCellStyle69
        Me.DataGridViewTextBoxColumn81.HeaderText = "50-60%"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.ReadOnly = True
        Me.DataGridViewTextBoxColumn81.Width = 52
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "c60_70"
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle70.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn82.DefaultCellStyle = DataGridViewCellStyle70
        Me.DataGridViewTextBoxColumn82.HeaderText = "60-70%"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.ReadOnly = True
        Me.DataGridViewTextBoxColumn82.Width = 52
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "c70_80"
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle71.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn83.DefaultCellStyle = DataGridViewCellStyle71
        Me.DataGridViewTextBoxColumn83.HeaderText = "70-80%"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.ReadOnly = True
        Me.DataGridViewTextBoxColumn83.Width = 52
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "c80_90"
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle72.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn84.DefaultCellStyle = DataGridViewCellStyle72
        Me.DataGridViewTextBoxColumn84.HeaderText = "80-90%"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.ReadOnly = True
        Me.DataGridViewTextBoxColumn84.Width = 52
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "c90_100"
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle73.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn85.DefaultCellStyle = DataGridViewCellStyle73
        Me.DataGridViewTextBoxColumn85.HeaderText = "90-100%"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.ReadOnly = True
        Me.DataGridViewTextBoxColumn85.Width = 55
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "Performance"
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle74.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn86.DefaultCellStyle = DataGridViewCellStyle74
        Me.DataGridViewTextBoxColumn86.HeaderText = "Average Performance"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.ReadOnly = True
        Me.DataGridViewTextBoxColumn86.Width = 68
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "SubjectCode"
        Me.DataGridViewTextBoxColumn87.HeaderText = "SubjectCode"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.Visible = False
        '
        'TextBox124
        '
        Me.TextBox124.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox124.Location = New System.Drawing.Point(5, 9)
        Me.TextBox124.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.ReadOnly = True
        Me.TextBox124.Size = New System.Drawing.Size(732, 23)
        Me.TextBox124.TabIndex = 125
        Me.TextBox124.Text = "Achievement per subject: FET Phase"
        '
        'TextBox125
        '
        Me.TextBox125.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox125.Location = New System.Drawing.Point(5, 29)
        Me.TextBox125.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.ReadOnly = True
        Me.TextBox125.Size = New System.Drawing.Size(30, 19)
        Me.TextBox125.TabIndex = 124
        Me.TextBox125.Text = "4.5.3"
        '
        'TextBox126
        '
        Me.TextBox126.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox126.Location = New System.Drawing.Point(34, 29)
        Me.TextBox126.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.ReadOnly = True
        Me.TextBox126.Size = New System.Drawing.Size(704, 19)
        Me.TextBox126.TabIndex = 123
        Me.TextBox126.Text = "(Based on Final Results please complete the number of learners who achieved withi" & _
            "n the % ranges below )"
        '
        'tpNSCAchievement
        '
        Me.tpNSCAchievement.Controls.Add(Me.TextBox172)
        Me.tpNSCAchievement.Controls.Add(Me.TextBox169)
        Me.tpNSCAchievement.Controls.Add(Me.TextBox42)
        Me.tpNSCAchievement.Controls.Add(Me.TextBox58)
        Me.tpNSCAchievement.Controls.Add(Me.TextBox68)
        Me.tpNSCAchievement.Controls.Add(Me.TextBox104)
        Me.tpNSCAchievement.Controls.Add(Me.tb3PGAchieve)
        Me.tpNSCAchievement.Controls.Add(Me.tb2PGAchieve)
        Me.tpNSCAchievement.Controls.Add(Me.tb1PGAchieve)
        Me.tpNSCAchievement.Controls.Add(Me.TextBox127)
        Me.tpNSCAchievement.Controls.Add(Me.tb3PGAveS)
        Me.tpNSCAchievement.Controls.Add(Me.tb2PGAveS)
        Me.tpNSCAchievement.Controls.Add(Me.tb1PGAveS)
        Me.tpNSCAchievement.Controls.Add(Me.TextBox131)
        Me.tpNSCAchievement.Controls.Add(Me.tb3PGAve)
        Me.tpNSCAchievement.Controls.Add(Me.tb2PGAve)
        Me.tpNSCAchievement.Controls.Add(Me.tb1PGAve)
        Me.tpNSCAchievement.Controls.Add(Me.TextBox139)
        Me.tpNSCAchievement.Controls.Add(Me.tb3PAchieve)
        Me.tpNSCAchievement.Controls.Add(Me.tb2PAchieve)
        Me.tpNSCAchievement.Controls.Add(Me.tb1PAchieve)
        Me.tpNSCAchievement.Controls.Add(Me.TextBox150)
        Me.tpNSCAchievement.Controls.Add(Me.tb3PAveS)
        Me.tpNSCAchievement.Controls.Add(Me.tb2PAveS)
        Me.tpNSCAchievement.Controls.Add(Me.tb1PAveS)
        Me.tpNSCAchievement.Controls.Add(Me.TextBox154)
        Me.tpNSCAchievement.Controls.Add(Me.tb3PAve)
        Me.tpNSCAchievement.Controls.Add(Me.tb2PAve)
        Me.tpNSCAchievement.Controls.Add(Me.tb1PAve)
        Me.tpNSCAchievement.Controls.Add(Me.TextBox158)
        Me.tpNSCAchievement.Controls.Add(Me.TextBox162)
        Me.tpNSCAchievement.Controls.Add(Me.TextBox163)
        Me.tpNSCAchievement.Controls.Add(Me.TextBox164)
        Me.tpNSCAchievement.Controls.Add(Me.TextBox165)
        Me.tpNSCAchievement.Location = New System.Drawing.Point(4, 22)
        Me.tpNSCAchievement.Margin = New System.Windows.Forms.Padding(2)
        Me.tpNSCAchievement.Name = "tpNSCAchievement"
        Me.tpNSCAchievement.Padding = New System.Windows.Forms.Padding(2)
        Me.tpNSCAchievement.Size = New System.Drawing.Size(740, 567)
        Me.tpNSCAchievement.TabIndex = 55
        Me.tpNSCAchievement.Text = "tpLAchievement"
        Me.tpNSCAchievement.UseVisualStyleBackColor = True
        '
        'TextBox172
        '
        Me.TextBox172.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox172.Location = New System.Drawing.Point(4, 39)
        Me.TextBox172.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.ReadOnly = True
        Me.TextBox172.Size = New System.Drawing.Size(40, 23)
        Me.TextBox172.TabIndex = 166
        '
        'TextBox169
        '
        Me.TextBox169.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox169.Location = New System.Drawing.Point(41, 39)
        Me.TextBox169.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.ReadOnly = True
        Me.TextBox169.Size = New System.Drawing.Size(693, 23)
        Me.TextBox169.TabIndex = 165
        Me.TextBox169.Text = "National Senior Certificate"
        '
        'TextBox42
        '
        Me.TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(4, 18)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(730, 23)
        Me.TextBox42.TabIndex = 164
        Me.TextBox42.Text = "4.6 Learner Achievement"
        '
        'TextBox58
        '
        Me.TextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(4, 132)
        Me.TextBox58.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox58.Multiline = True
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox58.Size = New System.Drawing.Size(208, 54)
        Me.TextBox58.TabIndex = 162
        Me.TextBox58.Text = vbCrLf & "Progressed Learners" & vbCrLf
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox68
        '
        Me.TextBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.Location = New System.Drawing.Point(4, 78)
        Me.TextBox68.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox68.Multiline = True
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.ReadOnly = True
        Me.TextBox68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox68.Size = New System.Drawing.Size(208, 54)
        Me.TextBox68.TabIndex = 161
        Me.TextBox68.Text = vbCrLf & "Promoted Learners"
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox104
        '
        Me.TextBox104.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox104.Location = New System.Drawing.Point(211, 167)
        Me.TextBox104.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.ReadOnly = True
        Me.TextBox104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox104.Size = New System.Drawing.Size(300, 19)
        Me.TextBox104.TabIndex = 156
        Me.TextBox104.Text = "Percentage of learners achievement"
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3PGAchieve
        '
        Me.tb3PGAchieve.BackColor = System.Drawing.Color.Yellow
        Me.tb3PGAchieve.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3PGAchieve.Location = New System.Drawing.Point(658, 167)
        Me.tb3PGAchieve.Margin = New System.Windows.Forms.Padding(2)
        Me.tb3PGAchieve.Name = "tb3PGAchieve"
        Me.tb3PGAchieve.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb3PGAchieve.Size = New System.Drawing.Size(77, 19)
        Me.tb3PGAchieve.TabIndex = 155
        Me.tb3PGAchieve.Tag = "min=0,max=100"
        Me.tb3PGAchieve.Text = "0"
        Me.tb3PGAchieve.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb2PGAchieve
        '
        Me.tb2PGAchieve.BackColor = System.Drawing.Color.Yellow
        Me.tb2PGAchieve.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2PGAchieve.Location = New System.Drawing.Point(582, 167)
        Me.tb2PGAchieve.Margin = New System.Windows.Forms.Padding(2)
        Me.tb2PGAchieve.Name = "tb2PGAchieve"
        Me.tb2PGAchieve.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb2PGAchieve.Size = New System.Drawing.Size(77, 19)
        Me.tb2PGAchieve.TabIndex = 154
        Me.tb2PGAchieve.Tag = "min=0,max=100"
        Me.tb2PGAchieve.Text = "0"
        Me.tb2PGAchieve.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb1PGAchieve
        '
        Me.tb1PGAchieve.BackColor = System.Drawing.Color.Yellow
        Me.tb1PGAchieve.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1PGAchieve.Location = New System.Drawing.Point(508, 167)
        Me.tb1PGAchieve.Margin = New System.Windows.Forms.Padding(2)
        Me.tb1PGAchieve.Name = "tb1PGAchieve"
        Me.tb1PGAchieve.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb1PGAchieve.Size = New System.Drawing.Size(77, 19)
        Me.tb1PGAchieve.TabIndex = 153
        Me.tb1PGAchieve.Tag = "min=0,max=100"
        Me.tb1PGAchieve.Text = "0"
        Me.tb1PGAchieve.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox127
        '
        Me.TextBox127.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox127.Location = New System.Drawing.Point(211, 150)
        Me.TextBox127.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.ReadOnly = True
        Me.TextBox127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox127.Size = New System.Drawing.Size(300, 19)
        Me.TextBox127.TabIndex = 152
        Me.TextBox127.Text = "Average score for the school"
        Me.TextBox127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3PGAveS
        '
        Me.tb3PGAveS.BackColor = System.Drawing.Color.Yellow
        Me.tb3PGAveS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3PGAveS.Location = New System.Drawing.Point(658, 150)
        Me.tb3PGAveS.Margin = New System.Windows.Forms.Padding(2)
        Me.tb3PGAveS.Name = "tb3PGAveS"
        Me.tb3PGAveS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb3PGAveS.Size = New System.Drawing.Size(77, 19)
        Me.tb3PGAveS.TabIndex = 151
        Me.tb3PGAveS.Tag = "min=0,max=100"
        Me.tb3PGAveS.Text = "0"
        Me.tb3PGAveS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb2PGAveS
        '
        Me.tb2PGAveS.BackColor = System.Drawing.Color.Yellow
        Me.tb2PGAveS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2PGAveS.Location = New System.Drawing.Point(582, 150)
        Me.tb2PGAveS.Margin = New System.Windows.Forms.Padding(2)
        Me.tb2PGAveS.Name = "tb2PGAveS"
        Me.tb2PGAveS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb2PGAveS.Size = New System.Drawing.Size(77, 19)
        Me.tb2PGAveS.TabIndex = 150
        Me.tb2PGAveS.Tag = "min=0,max=100"
        Me.tb2PGAveS.Text = "0"
        Me.tb2PGAveS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb1PGAveS
        '
        Me.tb1PGAveS.BackColor = System.Drawing.Color.Yellow
        Me.tb1PGAveS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1PGAveS.Location = New System.Drawing.Point(508, 150)
        Me.tb1PGAveS.Margin = New System.Windows.Forms.Padding(2)
        Me.tb1PGAveS.Name = "tb1PGAveS"
        Me.tb1PGAveS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb1PGAveS.Size = New System.Drawing.Size(77, 19)
        Me.tb1PGAveS.TabIndex = 149
        Me.tb1PGAveS.Tag = "min=0,max=100"
        Me.tb1PGAveS.Text = "0"
        Me.tb1PGAveS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox131
        '
        Me.TextBox131.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox131.Location = New System.Drawing.Point(211, 132)
        Me.TextBox131.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.ReadOnly = True
        Me.TextBox131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox131.Size = New System.Drawing.Size(300, 19)
        Me.TextBox131.TabIndex = 148
        Me.TextBox131.Text = "Average target for the school"
        Me.TextBox131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3PGAve
        '
        Me.tb3PGAve.AcceptsReturn = True
        Me.tb3PGAve.BackColor = System.Drawing.Color.Yellow
        Me.tb3PGAve.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3PGAve.Location = New System.Drawing.Point(658, 132)
        Me.tb3PGAve.Margin = New System.Windows.Forms.Padding(2)
        Me.tb3PGAve.Name = "tb3PGAve"
        Me.tb3PGAve.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb3PGAve.Size = New System.Drawing.Size(77, 19)
        Me.tb3PGAve.TabIndex = 147
        Me.tb3PGAve.Tag = "min=0,max=100"
        Me.tb3PGAve.Text = "0"
        Me.tb3PGAve.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb2PGAve
        '
        Me.tb2PGAve.AcceptsReturn = True
        Me.tb2PGAve.BackColor = System.Drawing.Color.Yellow
        Me.tb2PGAve.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2PGAve.Location = New System.Drawing.Point(582, 132)
        Me.tb2PGAve.Margin = New System.Windows.Forms.Padding(2)
        Me.tb2PGAve.Name = "tb2PGAve"
        Me.tb2PGAve.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb2PGAve.Size = New System.Drawing.Size(77, 19)
        Me.tb2PGAve.TabIndex = 146
        Me.tb2PGAve.Tag = "min=0,max=100"
        Me.tb2PGAve.Text = "0"
        Me.tb2PGAve.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb1PGAve
        '
        Me.tb1PGAve.BackColor = System.Drawing.Color.Yellow
        Me.tb1PGAve.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1PGAve.Location = New System.Drawing.Point(508, 132)
        Me.tb1PGAve.Margin = New System.Windows.Forms.Padding(2)
        Me.tb1PGAve.Name = "tb1PGAve"
        Me.tb1PGAve.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb1PGAve.Size = New System.Drawing.Size(77, 19)
        Me.tb1PGAve.TabIndex = 145
        Me.tb1PGAve.Tag = "min=0,max=100"
        Me.tb1PGAve.Text = "0"
        Me.tb1PGAve.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox139
        '
        Me.TextBox139.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox139.Location = New System.Drawing.Point(211, 114)
        Me.TextBox139.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.ReadOnly = True
        Me.TextBox139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox139.Size = New System.Drawing.Size(300, 19)
        Me.TextBox139.TabIndex = 140
        Me.TextBox139.Text = "Percentage of learners achievement"
        Me.TextBox139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3PAchieve
        '
        Me.tb3PAchieve.BackColor = System.Drawing.Color.Yellow
        Me.tb3PAchieve.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3PAchieve.Location = New System.Drawing.Point(658, 114)
        Me.tb3PAchieve.Margin = New System.Windows.Forms.Padding(2)
        Me.tb3PAchieve.Name = "tb3PAchieve"
        Me.tb3PAchieve.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb3PAchieve.Size = New System.Drawing.Size(77, 19)
        Me.tb3PAchieve.TabIndex = 139
        Me.tb3PAchieve.Tag = "min=0,max=100"
        Me.tb3PAchieve.Text = "0"
        Me.tb3PAchieve.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb2PAchieve
        '
        Me.tb2PAchieve.BackColor = System.Drawing.Color.Yellow
        Me.tb2PAchieve.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2PAchieve.Location = New System.Drawing.Point(582, 114)
        Me.tb2PAchieve.Margin = New System.Windows.Forms.Padding(2)
        Me.tb2PAchieve.Name = "tb2PAchieve"
        Me.tb2PAchieve.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb2PAchieve.Size = New System.Drawing.Size(77, 19)
        Me.tb2PAchieve.TabIndex = 138
        Me.tb2PAchieve.Tag = "min=0,max=100"
        Me.tb2PAchieve.Text = "0"
        Me.tb2PAchieve.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb1PAchieve
        '
        Me.tb1PAchieve.BackColor = System.Drawing.Color.Yellow
        Me.tb1PAchieve.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1PAchieve.Location = New System.Drawing.Point(508, 114)
        Me.tb1PAchieve.Margin = New System.Windows.Forms.Padding(2)
        Me.tb1PAchieve.Name = "tb1PAchieve"
        Me.tb1PAchieve.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb1PAchieve.Size = New System.Drawing.Size(77, 19)
        Me.tb1PAchieve.TabIndex = 137
        Me.tb1PAchieve.Tag = "min=0,max=100"
        Me.tb1PAchieve.Text = "0"
        Me.tb1PAchieve.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox150
        '
        Me.TextBox150.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox150.Location = New System.Drawing.Point(211, 96)
        Me.TextBox150.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.ReadOnly = True
        Me.TextBox150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox150.Size = New System.Drawing.Size(300, 19)
        Me.TextBox150.TabIndex = 136
        Me.TextBox150.Text = "Average score for the school"
        Me.TextBox150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3PAveS
        '
        Me.tb3PAveS.BackColor = System.Drawing.Color.Yellow
        Me.tb3PAveS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3PAveS.Location = New System.Drawing.Point(658, 96)
        Me.tb3PAveS.Margin = New System.Windows.Forms.Padding(2)
        Me.tb3PAveS.Name = "tb3PAveS"
        Me.tb3PAveS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb3PAveS.Size = New System.Drawing.Size(77, 19)
        Me.tb3PAveS.TabIndex = 135
        Me.tb3PAveS.Tag = "min=0,max=100"
        Me.tb3PAveS.Text = "0"
        Me.tb3PAveS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb2PAveS
        '
        Me.tb2PAveS.BackColor = System.Drawing.Color.Yellow
        Me.tb2PAveS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2PAveS.Location = New System.Drawing.Point(582, 96)
        Me.tb2PAveS.Margin = New System.Windows.Forms.Padding(2)
        Me.tb2PAveS.Name = "tb2PAveS"
        Me.tb2PAveS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb2PAveS.Size = New System.Drawing.Size(77, 19)
        Me.tb2PAveS.TabIndex = 134
        Me.tb2PAveS.Tag = "min=0,max=100"
        Me.tb2PAveS.Text = "0"
        Me.tb2PAveS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb1PAveS
        '
        Me.tb1PAveS.BackColor = System.Drawing.Color.Yellow
        Me.tb1PAveS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1PAveS.Location = New System.Drawing.Point(508, 96)
        Me.tb1PAveS.Margin = New System.Windows.Forms.Padding(2)
        Me.tb1PAveS.Name = "tb1PAveS"
        Me.tb1PAveS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb1PAveS.Size = New System.Drawing.Size(77, 19)
        Me.tb1PAveS.TabIndex = 133
        Me.tb1PAveS.Tag = "min=0,max=100"
        Me.tb1PAveS.Text = "0"
        Me.tb1PAveS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox154
        '
        Me.TextBox154.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox154.Location = New System.Drawing.Point(211, 78)
        Me.TextBox154.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.ReadOnly = True
        Me.TextBox154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox154.Size = New System.Drawing.Size(300, 19)
        Me.TextBox154.TabIndex = 132
        Me.TextBox154.Text = "Average target for the school"
        Me.TextBox154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3PAve
        '
        Me.tb3PAve.BackColor = System.Drawing.Color.Yellow
        Me.tb3PAve.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3PAve.Location = New System.Drawing.Point(658, 78)
        Me.tb3PAve.Margin = New System.Windows.Forms.Padding(2)
        Me.tb3PAve.Name = "tb3PAve"
        Me.tb3PAve.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb3PAve.Size = New System.Drawing.Size(77, 19)
        Me.tb3PAve.TabIndex = 131
        Me.tb3PAve.Tag = "min=0,max=100"
        Me.tb3PAve.Text = "0"
        Me.tb3PAve.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb2PAve
        '
        Me.tb2PAve.BackColor = System.Drawing.Color.Yellow
        Me.tb2PAve.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2PAve.Location = New System.Drawing.Point(582, 78)
        Me.tb2PAve.Margin = New System.Windows.Forms.Padding(2)
        Me.tb2PAve.Name = "tb2PAve"
        Me.tb2PAve.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb2PAve.Size = New System.Drawing.Size(77, 19)
        Me.tb2PAve.TabIndex = 130
        Me.tb2PAve.Tag = "min=0,max=100"
        Me.tb2PAve.Text = "0"
        Me.tb2PAve.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb1PAve
        '
        Me.tb1PAve.BackColor = System.Drawing.Color.Yellow
        Me.tb1PAve.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1PAve.Location = New System.Drawing.Point(508, 78)
        Me.tb1PAve.Margin = New System.Windows.Forms.Padding(2)
        Me.tb1PAve.Name = "tb1PAve"
        Me.tb1PAve.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb1PAve.Size = New System.Drawing.Size(77, 19)
        Me.tb1PAve.TabIndex = 129
        Me.tb1PAve.Tag = "min=0,max=100"
        Me.tb1PAve.Text = "0"
        Me.tb1PAve.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox158
        '
        Me.TextBox158.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox158.Location = New System.Drawing.Point(211, 60)
        Me.TextBox158.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.ReadOnly = True
        Me.TextBox158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox158.Size = New System.Drawing.Size(300, 19)
        Me.TextBox158.TabIndex = 128
        Me.TextBox158.Text = "Measure"
        Me.TextBox158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox162
        '
        Me.TextBox162.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox162.Location = New System.Drawing.Point(658, 60)
        Me.TextBox162.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.ReadOnly = True
        Me.TextBox162.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox162.Size = New System.Drawing.Size(77, 19)
        Me.TextBox162.TabIndex = 127
        Me.TextBox162.Text = "Certificates"
        Me.TextBox162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox163
        '
        Me.TextBox163.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox163.Location = New System.Drawing.Point(582, 60)
        Me.TextBox163.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.ReadOnly = True
        Me.TextBox163.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox163.Size = New System.Drawing.Size(77, 19)
        Me.TextBox163.TabIndex = 126
        Me.TextBox163.Text = "Diplomas"
        Me.TextBox163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox164
        '
        Me.TextBox164.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox164.Location = New System.Drawing.Point(508, 60)
        Me.TextBox164.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.ReadOnly = True
        Me.TextBox164.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox164.Size = New System.Drawing.Size(77, 19)
        Me.TextBox164.TabIndex = 125
        Me.TextBox164.Text = "Bachelors"
        Me.TextBox164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox165
        '
        Me.TextBox165.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox165.Location = New System.Drawing.Point(4, 60)
        Me.TextBox165.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.ReadOnly = True
        Me.TextBox165.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox165.Size = New System.Drawing.Size(210, 19)
        Me.TextBox165.TabIndex = 124
        Me.TextBox165.Text = "Domain"
        Me.TextBox165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tpLTSM
        '
        Me.tpLTSM.Controls.Add(Me.TextBox78)
        Me.tpLTSM.Controls.Add(Me.TextBox73)
        Me.tpLTSM.Controls.Add(Me.Label3)
        Me.tpLTSM.Controls.Add(Me.dgTBshortages)
        Me.tpLTSM.Controls.Add(Me.TextBox159)
        Me.tpLTSM.Controls.Add(Me.gbLearnerTB)
        Me.tpLTSM.Controls.Add(Me.tbLTSMRetrieved)
        Me.tpLTSM.Controls.Add(Me.TextBox167)
        Me.tpLTSM.Controls.Add(Me.TextBox166)
        Me.tpLTSM.Controls.Add(Me.TextBox161)
        Me.tpLTSM.Controls.Add(Me.TextBox160)
        Me.tpLTSM.Controls.Add(Me.gbRetrievalpolicy)
        Me.tpLTSM.Controls.Add(Me.gbRetrievalSystem)
        Me.tpLTSM.Location = New System.Drawing.Point(4, 22)
        Me.tpLTSM.Margin = New System.Windows.Forms.Padding(2)
        Me.tpLTSM.Name = "tpLTSM"
        Me.tpLTSM.Padding = New System.Windows.Forms.Padding(2)
        Me.tpLTSM.Size = New System.Drawing.Size(740, 567)
        Me.tpLTSM.TabIndex = 13
        Me.tpLTSM.Text = "LTSM"
        '
    End Sub

End Class
