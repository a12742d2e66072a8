Partial Class fMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TextBox92.ReadOnly = True
        Me.TextBox92.Size = New System.Drawing.Size(30, 19)
        Me.TextBox92.TabIndex = 113
        Me.TextBox92.Text = "4.4.1"
        Me.TextBox94.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox94.Location = New System.Drawing.Point(34, 32)
        Me.TextBox94.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.ReadOnly = True
        Me.TextBox94.Size = New System.Drawing.Size(704, 19)
        Me.TextBox94.TabIndex = 112
        Me.TextBox94.Text = "List all subjects where there is good performance (above provincial average) for t" &
    "he overall academic year."
        Me.dgSGood.AllowUserToAddRows = False
        Me.dgSGood.AllowUserToDeleteRows = False
        Me.dgSGood.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgSGood.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSGood.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.dgSGood.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgSGood.Location = New System.Drawing.Point(6, 50)
        Me.dgSGood.Margin = New System.Windows.Forms.Padding(2)
        Me.dgSGood.Name = "dgSGood"
        Me.dgSGood.RowHeadersVisible = False
        Me.dgSGood.RowTemplate.Height = 24
        Me.dgSGood.Size = New System.Drawing.Size(731, 479)
        Me.dgSGood.TabIndex = 19
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "GradeID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Grade"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SubjectName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Subjects"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 180
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Reason"
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle49.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridViewTextBoxColumn3.HeaderText = "Specify reasons for good performance ( e.g. differentiated enrichments programmes)"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 500
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "SubjectCode"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'tpGETSPoor
        '
        Me.tpGETSPoor.Controls.Add(Me.dgSPoor)
        Me.tpGETSPoor.Controls.Add(Me.TextBox95)
        Me.tpGETSPoor.Controls.Add(Me.TextBox98)
        Me.tpGETSPoor.Location = New System.Drawing.Point(4, 22)
        Me.tpGETSPoor.Margin = New System.Windows.Forms.Padding(2)
        Me.tpGETSPoor.Name = "tpGETSPoor"
        Me.tpGETSPoor.Padding = New System.Windows.Forms.Padding(2)
        Me.tpGETSPoor.Size = New System.Drawing.Size(740, 567)
        Me.tpGETSPoor.TabIndex = 48
        Me.tpGETSPoor.Text = "GETSPoor"
        Me.tpGETSPoor.UseVisualStyleBackColor = True
        '
        'dgSPoor
        '
        Me.dgSPoor.AllowUserToAddRows = False
        Me.dgSPoor.AllowUserToDeleteRows = False
        Me.dgSPoor.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.dgSPoor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSPoor.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.dgSPoor.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgSPoor.Location = New System.Drawing.Point(6, 32)
        Me.dgSPoor.Margin = New System.Windows.Forms.Padding(2)
        Me.dgSPoor.Name = "dgSPoor"
        Me.dgSPoor.RowHeadersVisible = False
        Me.dgSPoor.RowTemplate.Height = 24
        Me.dgSPoor.Size = New System.Drawing.Size(731, 525)
        Me.dgSPoor.TabIndex = 114
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "GradeID"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Gr"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 25
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "SubjectName"
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridViewTextBoxColumn19.HeaderText = "Subject"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Challenges"
        DataGridViewCellStyle51.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridViewTextBoxColumn20.HeaderText = "Describe the challenges contributing towards poor performance.(Specify actual sect" &
    "ion of the work that is problematic)"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 150
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Reasons"
        DataGridViewCellStyle52.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle52
        Me.DataGridViewTextBoxColumn21.HeaderText = "Provide valid reasons for poor performance"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 150
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Resources"
        DataGridViewCellStyle53.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle53
        Me.DataGridViewTextBoxColumn22.HeaderText = "List available resources for all learners."
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 150
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Utilization"
        DataGridViewCellStyle54.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle54
        Me.DataGridViewTextBoxColumn23.HeaderText = "Describe the extent of resource Utilization"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 150
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "SubjectCode"
        Me.DataGridViewTextBoxColumn24.HeaderText = "SubjectCode"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'TextBox95
        '
        Me.TextBox95.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox95.Location = New System.Drawing.Point(6, 15)
        Me.TextBox95.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.ReadOnly = True
        Me.TextBox95.Size = New System.Drawing.Size(30, 19)
        Me.TextBox95.TabIndex = 113
        Me.TextBox95.Text = "4.4.2"
        '
        'TextBox98
        '
        Me.TextBox98.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox98.Location = New System.Drawing.Point(34, 15)
        Me.TextBox98.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.ReadOnly = True
        Me.TextBox98.Size = New System.Drawing.Size(704, 19)
        Me.TextBox98.TabIndex = 112
        Me.TextBox98.Text = "List of Subjects where there is poor performance"
        '
        'tpSAchievement
        '
        Me.tpSAchievement.Controls.Add(Me.dgSAchievement)
        Me.tpSAchievement.Controls.Add(Me.TextBox119)
        Me.tpSAchievement.Controls.Add(Me.TextBox120)
        Me.tpSAchievement.Controls.Add(Me.TextBox123)
        Me.tpSAchievement.Location = New System.Drawing.Point(4, 22)
        Me.tpSAchievement.Margin = New System.Windows.Forms.Padding(2)
        Me.tpSAchievement.Name = "tpSAchievement"
        Me.tpSAchievement.Padding = New System.Windows.Forms.Padding(2)
        Me.tpSAchievement.Size = New System.Drawing.Size(740, 567)
        Me.tpSAchievement.TabIndex = 53
        Me.tpSAchievement.Text = "SAchievement"
        Me.tpSAchievement.UseVisualStyleBackColor = True
        '
        'dgSAchievement
        '
        Me.dgSAchievement.AllowUserToAddRows = False
        Me.dgSAchievement.AllowUserToDeleteRows = False
        Me.dgSAchievement.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgSAchievement.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSAchievement.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75})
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
        DataGridViewCellStyle55.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn64.DefaultCellStyle = DataGridViewCellStyle55
        Me.DataGridViewTextBoxColumn64.HeaderText = "Subject"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        Me.DataGridViewTextBoxColumn64.Width = 180
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "Target"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle56.BackColor = System.Drawing.Color.Yellow
        Me.DataGridViewTextBoxColumn65.DefaultCellStyle = DataGridViewCellStyle56
        Me.DataGridViewTextBoxColumn65.HeaderText = "Average target of School"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.Width = 66
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "c0_30"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle57.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn66.DefaultCellStyle = DataGridViewCellStyle57
        Me.DataGridViewTextBoxColumn66.HeaderText = "Below 30%"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        Me.DataGridViewTextBoxColumn66.Width = 50
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "c30_40"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle58.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn67.DefaultCellStyle = DataGridViewCellStyle58
        Me.DataGridViewTextBoxColumn67.HeaderText = "30-40%"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        Me.DataGridViewTextBoxColumn67.Width = 52
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "C40_50"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle59.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn68.DefaultCellStyle = DataGridViewCellStyle59
        Me.DataGridViewTextBoxColumn68.HeaderText = "40-50%"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        Me.DataGridViewTextBoxColumn68.Width = 52
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "C50_60"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle60.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn69.DefaultCellStyle = DataGridViewCellStyle60
        Me.DataGridViewTextBoxColumn69.HeaderText = "50-60%"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        Me.DataGridViewTextBoxColumn69.Width = 52
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "c60_70"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn70.DefaultCellStyle = DataGridViewCellStyle61
        Me.DataGridViewTextBoxColumn70.HeaderText = "60-70%"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        Me.DataGridViewTextBoxColumn70.Width = 52
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "c70_80"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn71.DefaultCellStyle = DataGridViewCellStyle62
        Me.DataGridViewTextBoxColumn71.HeaderText = "70-80%"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        Me.DataGridViewTextBoxColumn71.Width = 52
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "c80_90"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn72.DefaultCellStyle = DataGridViewCellStyle63
        Me.DataGridViewTextBoxColumn72.HeaderText = "80-90%"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        Me.DataGridViewTextBoxColumn72.Width = 52
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "c90_100"
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle64.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn73.DefaultCellStyle = DataGridViewCellStyle64
        Me.DataGridViewTextBoxColumn73.HeaderText = "90-100%"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        Me.DataGridViewTextBoxColumn73.Width = 55
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "Performance"
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle65.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn74.DefaultCellStyle = DataGridViewCellStyle65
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
        Me.TextBox123.Text = "(Based on Final Results please complete the number of learners who achieved withi" &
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
        Me.dgFETGood.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn14, Me.SubjectCode})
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
        DataGridViewCellStyle66.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle66.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle66
        Me.DataGridViewTextBoxColumn14.HeaderText = "Specify reasons for good performance ( e.g. differentiated enrichments programmes)"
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
        Me.TextBox102.Text = "List all subjects where there is good performance (above provincial average) for t" &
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
        Me.dgFETPoor.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38})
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
        DataGridViewCellStyle67.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle67
        Me.DataGridViewTextBoxColumn33.HeaderText = "Subject"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Challenges"
        DataGridViewCellStyle68.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle68.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle68
        Me.DataGridViewTextBoxColumn34.HeaderText = "Describe the challenges contributing towards poor performance.(Specify actual sect" &
    "ion of the work that is problematic)"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Width = 150
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Reasons"
        DataGridViewCellStyle69.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle69.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle69
        Me.DataGridViewTextBoxColumn35.HeaderText = "Provide valid reasons for poor performance"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 150
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Resources"
        DataGridViewCellStyle70.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle70.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle70
        Me.DataGridViewTextBoxColumn36.HeaderText = "List available resources for all learners."
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 150
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Utilization"
        DataGridViewCellStyle71.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle71.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle71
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
        Me.dgFETAchievement.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87})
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
        DataGridViewCellStyle72.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn76.DefaultCellStyle = DataGridViewCellStyle72
        Me.DataGridViewTextBoxColumn76.HeaderText = "Subject"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.ReadOnly = True
        Me.DataGridViewTextBoxColumn76.Width = 180
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "Target"
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle73.BackColor = System.Drawing.Color.Yellow
        Me.DataGridViewTextBoxColumn77.DefaultCellStyle = DataGridViewCellStyle73
        Me.DataGridViewTextBoxColumn77.HeaderText = "Average target of School"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.Width = 66
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "c0_30"
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle74.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn78.DefaultCellStyle = DataGridViewCellStyle74
        Me.DataGridViewTextBoxColumn78.HeaderText = "Below 30%"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.ReadOnly = True
        Me.DataGridViewTextBoxColumn78.Width = 50
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "c30_40"
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle75.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn79.DefaultCellStyle = DataGridViewCellStyle75
        Me.DataGridViewTextBoxColumn79.HeaderText = "30-40%"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.ReadOnly = True
        Me.DataGridViewTextBoxColumn79.Width = 52
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "C40_50"
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle76.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn80.DefaultCellStyle = DataGridViewCellStyle76
        Me.DataGridViewTextBoxColumn80.HeaderText = "40-50%"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.ReadOnly = True
        Me.DataGridViewTextBoxColumn80.Width = 52
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "C50_60"
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle77.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn81.DefaultCellStyle = DataGridViewCellStyle77
        Me.DataGridViewTextBoxColumn81.HeaderText = "50-60%"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.ReadOnly = True
        Me.DataGridViewTextBoxColumn81.Width = 52
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "c60_70"
        DataGridViewCellStyle78.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle78.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn82.DefaultCellStyle = DataGridViewCellStyle78
        Me.DataGridViewTextBoxColumn82.HeaderText = "60-70%"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.ReadOnly = True
        Me.DataGridViewTextBoxColumn82.Width = 52
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "c70_80"
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle79.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn83.DefaultCellStyle = DataGridViewCellStyle79
        Me.DataGridViewTextBoxColumn83.HeaderText = "70-80%"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.ReadOnly = True
        Me.DataGridViewTextBoxColumn83.Width = 52
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "c80_90"
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle80.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn84.DefaultCellStyle = DataGridViewCellStyle80
        Me.DataGridViewTextBoxColumn84.HeaderText = "80-90%"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.ReadOnly = True
        Me.DataGridViewTextBoxColumn84.Width = 52
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "c90_100"
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle81.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn85.DefaultCellStyle = DataGridViewCellStyle81
        Me.DataGridViewTextBoxColumn85.HeaderText = "90-100%"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.ReadOnly = True
        Me.DataGridViewTextBoxColumn85.Width = 55
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "Performance"
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle82.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn86.DefaultCellStyle = DataGridViewCellStyle82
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
        Me.TextBox126.Text = "(Based on Final Results please complete the number of learners who achieved withi" &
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
    End Sub

End Class
