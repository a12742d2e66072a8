Partial Class fMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'DataYear
        '
        Me.DataYear.DataPropertyName = "DataYear"
        Me.DataYear.FillWeight = 5.0!
        Me.DataYear.HeaderText = "b"
        Me.DataYear.Name = "DataYear"
        Me.DataYear.Visible = False
        '
        'NatEmis
        '
        Me.NatEmis.DataPropertyName = "NatEmis"
        Me.NatEmis.FillWeight = 5.0!
        Me.NatEmis.HeaderText = "a"
        Me.NatEmis.Name = "NatEmis"
        Me.NatEmis.Visible = False
        '
        'tbStaffInfo
        '
        Me.tbStaffInfo.Controls.Add(Me.tbDETotal)
        Me.tbStaffInfo.Controls.Add(Me.tbDExpectedNE)
        Me.tbStaffInfo.Controls.Add(Me.tbTNQ)
        Me.tbStaffInfo.Controls.Add(Me.tbTTSNQ)
        Me.tbStaffInfo.Controls.Add(Me.tbTTSQ)
        Me.tbStaffInfo.Controls.Add(Me.tbTQ)
        Me.tbStaffInfo.Controls.Add(Me.tbTNQ1)
        Me.tbStaffInfo.Controls.Add(Me.tbTTSQ1)
        Me.tbStaffInfo.Controls.Add(Me.TextBox60)
        Me.tbStaffInfo.Controls.Add(Me.tbTQ2)
        Me.tbStaffInfo.Controls.Add(Me.TextBox57)
        Me.tbStaffInfo.Controls.Add(Me.tbDExpectedE)
        Me.tbStaffInfo.Controls.Add(Me.TextBox59)
        Me.tbStaffInfo.Controls.Add(Me.TextBox51)
        Me.tbStaffInfo.Controls.Add(Me.TextBox32)
        Me.tbStaffInfo.Controls.Add(Me.TextBox40)
        Me.tbStaffInfo.Controls.Add(Me.tbSTotal)
        Me.tbStaffInfo.Controls.Add(Me.tbSActualNE)
        Me.tbStaffInfo.Controls.Add(Me.tbSActualE)
        Me.tbStaffInfo.Controls.Add(Me.tbDATotal)
        Me.tbStaffInfo.Controls.Add(Me.tbDActualNE)
        Me.tbStaffInfo.Controls.Add(Me.tbDActualE)
        Me.tbStaffInfo.Controls.Add(Me.TextBox47)
        Me.tbStaffInfo.Controls.Add(Me.TextBox46)
        Me.tbStaffInfo.Controls.Add(Me.TextBox45)
        Me.tbStaffInfo.Controls.Add(Me.TextBox44)
        Me.tbStaffInfo.Controls.Add(Me.TextBox41)
        Me.tbStaffInfo.Controls.Add(Me.TextBox39)
        Me.tbStaffInfo.Controls.Add(Me.TextBox37)
        Me.tbStaffInfo.Controls.Add(Me.dgvExtraCurricula)
        Me.tbStaffInfo.Controls.Add(Me.TextBox61)
        Me.tbStaffInfo.Location = New System.Drawing.Point(4, 22)
        Me.tbStaffInfo.Margin = New System.Windows.Forms.Padding(2)
        Me.tbStaffInfo.Name = "tbStaffInfo"
        Me.tbStaffInfo.Padding = New System.Windows.Forms.Padding(2)
        Me.tbStaffInfo.Size = New System.Drawing.Size(740, 567)
        Me.tbStaffInfo.TabIndex = 40
        Me.tbStaffInfo.Text = "StaffInfo"
        Me.tbStaffInfo.UseVisualStyleBackColor = True
        '
        'tbDETotal
        '
        Me.tbDETotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDETotal.Location = New System.Drawing.Point(239, 402)
        Me.tbDETotal.Margin = New System.Windows.Forms.Padding(2)
        Me.tbDETotal.Name = "tbDETotal"
        Me.tbDETotal.ReadOnly = True
        Me.tbDETotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDETotal.Size = New System.Drawing.Size(130, 19)
        Me.tbDETotal.TabIndex = 217
        Me.tbDETotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbDExpectedNE
        '
        Me.tbDExpectedNE.BackColor = System.Drawing.Color.Yellow
        Me.tbDExpectedNE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDExpectedNE.Location = New System.Drawing.Point(239, 386)
        Me.tbDExpectedNE.Margin = New System.Windows.Forms.Padding(2)
        Me.tbDExpectedNE.MaxLength = 3
        Me.tbDExpectedNE.Name = "tbDExpectedNE"
        Me.tbDExpectedNE.Size = New System.Drawing.Size(130, 19)
        Me.tbDExpectedNE.TabIndex = 216
        Me.tbDExpectedNE.Text = "0"
        Me.tbDExpectedNE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbTNQ
        '
        Me.tbTNQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTNQ.Location = New System.Drawing.Point(179, 502)
        Me.tbTNQ.Margin = New System.Windows.Forms.Padding(2)
        Me.tbTNQ.Name = "tbTNQ"
        Me.tbTNQ.ReadOnly = True
        Me.tbTNQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbTNQ.Size = New System.Drawing.Size(181, 19)
        Me.tbTNQ.TabIndex = 215
        Me.tbTNQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbTTSNQ
        '
        Me.tbTTSNQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTTSNQ.Location = New System.Drawing.Point(549, 502)
        Me.tbTTSNQ.Margin = New System.Windows.Forms.Padding(2)
        Me.tbTTSNQ.Name = "tbTTSNQ"
        Me.tbTTSNQ.ReadOnly = True
        Me.tbTTSNQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbTTSNQ.Size = New System.Drawing.Size(183, 19)
        Me.tbTTSNQ.TabIndex = 214
        Me.tbTTSNQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbTTSQ
        '
        Me.tbTTSQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTTSQ.Location = New System.Drawing.Point(353, 502)
        Me.tbTTSQ.Margin = New System.Windows.Forms.Padding(2)
        Me.tbTTSQ.Name = "tbTTSQ"
        Me.tbTTSQ.ReadOnly = True
        Me.tbTTSQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbTTSQ.Size = New System.Drawing.Size(197, 19)
        Me.tbTTSQ.TabIndex = 212
        Me.tbTTSQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbTQ
        '
        Me.tbTQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTQ.Location = New System.Drawing.Point(5, 502)
        Me.tbTQ.Margin = New System.Windows.Forms.Padding(2)
        Me.tbTQ.Name = "tbTQ"
        Me.tbTQ.ReadOnly = True
        Me.tbTQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbTQ.Size = New System.Drawing.Size(177, 19)
        Me.tbTQ.TabIndex = 211
        Me.tbTQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbTNQ1
        '
        Me.tbTNQ1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTNQ1.Location = New System.Drawing.Point(179, 461)
        Me.tbTNQ1.Margin = New System.Windows.Forms.Padding(2)
        Me.tbTNQ1.Multiline = True
        Me.tbTNQ1.Name = "tbTNQ1"
        Me.tbTNQ1.ReadOnly = True
        Me.tbTNQ1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbTNQ1.Size = New System.Drawing.Size(181, 45)
        Me.tbTNQ1.TabIndex = 210
        Me.tbTNQ1.Text = "Number of Teachers Not Professionally Qualified (REQV Level below 13)"
        Me.tbTNQ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbTTSQ1
        '
        Me.tbTTSQ1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTTSQ1.Location = New System.Drawing.Point(353, 461)
        Me.tbTTSQ1.Margin = New System.Windows.Forms.Padding(2)
        Me.tbTTSQ1.Multiline = True
        Me.tbTTSQ1.Name = "tbTTSQ1"
        Me.tbTTSQ1.ReadOnly = True
        Me.tbTTSQ1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbTTSQ1.Size = New System.Drawing.Size(197, 45)
        Me.tbTTSQ1.TabIndex = 209
        Me.tbTTSQ1.Text = "Nr of Teachers Teaching Subjects for which they are qualified to Teach (Teacher's " & _
    "specialisation subjects)"
        Me.tbTTSQ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox60
        '
        Me.TextBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.Location = New System.Drawing.Point(545, 461)
        Me.TextBox60.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox60.Multiline = True
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox60.Size = New System.Drawing.Size(187, 45)
        Me.TextBox60.TabIndex = 208
        Me.TextBox60.Text = "Number of Teachers Teaching Subjects they are Not qualified to Teach"
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbTQ2
        '
        Me.tbTQ2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTQ2.Location = New System.Drawing.Point(5, 461)
        Me.tbTQ2.Margin = New System.Windows.Forms.Padding(2)
        Me.tbTQ2.Multiline = True
        Me.tbTQ2.Name = "tbTQ2"
        Me.tbTQ2.ReadOnly = True
        Me.tbTQ2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbTQ2.Size = New System.Drawing.Size(177, 45)
        Me.tbTQ2.TabIndex = 207
        Me.tbTQ2.Text = "Number of Professionally Qualified Teachers (REQV level 13 and above)"
        Me.tbTQ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox57
        '
        Me.TextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(5, 443)
        Me.TextBox57.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(728, 23)
        Me.TextBox57.TabIndex = 205
        Me.TextBox57.Text = "3.7 Staff Utilization"
        '
        'tbDExpectedE
        '
        Me.tbDExpectedE.BackColor = System.Drawing.Color.Yellow
        Me.tbDExpectedE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDExpectedE.Location = New System.Drawing.Point(239, 369)
        Me.tbDExpectedE.Margin = New System.Windows.Forms.Padding(2)
        Me.tbDExpectedE.Name = "tbDExpectedE"
        Me.tbDExpectedE.Size = New System.Drawing.Size(130, 19)
        Me.tbDExpectedE.TabIndex = 204
        Me.tbDExpectedE.Text = "0"
        Me.tbDExpectedE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox59
        '
        Me.TextBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.Location = New System.Drawing.Point(367, 337)
        Me.TextBox59.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox59.Multiline = True
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.ReadOnly = True
        Me.TextBox59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox59.Size = New System.Drawing.Size(122, 32)
        Me.TextBox59.TabIndex = 203
        Me.TextBox59.Text = "Actual"
        Me.TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox51
        '
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(239, 337)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox51.Multiline = True
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox51.Size = New System.Drawing.Size(130, 32)
        Me.TextBox51.TabIndex = 202
        Me.TextBox51.Text = "Expected according to Post Provisioning"
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(489, 337)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox32.Multiline = True
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox32.Size = New System.Drawing.Size(245, 32)
        Me.TextBox32.TabIndex = 201
        Me.TextBox32.Text = "Actual"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox40
        '
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(489, 321)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox40.Multiline = True
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox40.Size = New System.Drawing.Size(246, 17)
        Me.TextBox40.TabIndex = 189
        Me.TextBox40.Text = "SGB Employees"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbSTotal
        '
        Me.tbSTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSTotal.Location = New System.Drawing.Point(489, 402)
        Me.tbSTotal.Margin = New System.Windows.Forms.Padding(2)
        Me.tbSTotal.Name = "tbSTotal"
        Me.tbSTotal.ReadOnly = True
        Me.tbSTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSTotal.Size = New System.Drawing.Size(245, 19)
        Me.tbSTotal.TabIndex = 200
        Me.tbSTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbSActualNE
        '
        Me.tbSActualNE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSActualNE.Location = New System.Drawing.Point(489, 385)
        Me.tbSActualNE.Margin = New System.Windows.Forms.Padding(2)
        Me.tbSActualNE.Name = "tbSActualNE"
        Me.tbSActualNE.ReadOnly = True
        Me.tbSActualNE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSActualNE.Size = New System.Drawing.Size(245, 19)
        Me.tbSActualNE.TabIndex = 199
        Me.tbSActualNE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbSActualE
        '
        Me.tbSActualE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSActualE.Location = New System.Drawing.Point(489, 369)
        Me.tbSActualE.Margin = New System.Windows.Forms.Padding(2)
        Me.tbSActualE.Name = "tbSActualE"
        Me.tbSActualE.ReadOnly = True
        Me.tbSActualE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSActualE.Size = New System.Drawing.Size(245, 19)
        Me.tbSActualE.TabIndex = 198
        Me.tbSActualE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbDATotal
        '
        Me.tbDATotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDATotal.Location = New System.Drawing.Point(367, 402)
        Me.tbDATotal.Margin = New System.Windows.Forms.Padding(2)
        Me.tbDATotal.Name = "tbDATotal"
        Me.tbDATotal.ReadOnly = True
        Me.tbDATotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDATotal.Size = New System.Drawing.Size(122, 19)
        Me.tbDATotal.TabIndex = 197
        Me.tbDATotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbDActualNE
        '
        Me.tbDActualNE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDActualNE.Location = New System.Drawing.Point(367, 385)
        Me.tbDActualNE.Margin = New System.Windows.Forms.Padding(2)
        Me.tbDActualNE.Name = "tbDActualNE"
        Me.tbDActualNE.ReadOnly = True
        Me.tbDActualNE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDActualNE.Size = New System.Drawing.Size(122, 19)
        Me.tbDActualNE.TabIndex = 196
        Me.tbDActualNE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbDActualE
        '
        Me.tbDActualE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDActualE.Location = New System.Drawing.Point(367, 369)
        Me.tbDActualE.Margin = New System.Windows.Forms.Padding(2)
        Me.tbDActualE.Name = "tbDActualE"
        Me.tbDActualE.ReadOnly = True
        Me.tbDActualE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDActualE.Size = New System.Drawing.Size(122, 19)
        Me.tbDActualE.TabIndex = 195
        Me.tbDActualE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox47
        '
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(4, 402)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox47.Size = New System.Drawing.Size(236, 19)
        Me.TextBox47.TabIndex = 194
        Me.TextBox47.Text = "Total:"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox46
        '
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(4, 386)
        Me.TextBox46.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox46.Size = New System.Drawing.Size(236, 19)
        Me.TextBox46.TabIndex = 193
        Me.TextBox46.Text = "Non - Educator Staff"
        '
        'TextBox45
        '
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(4, 369)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox45.Size = New System.Drawing.Size(236, 19)
        Me.TextBox45.TabIndex = 192
        Me.TextBox45.Text = "Educator Staff"
        '
        'TextBox44
        '
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(4, 321)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox44.Multiline = True
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox44.Size = New System.Drawing.Size(236, 49)
        Me.TextBox44.TabIndex = 191
        Me.TextBox44.Text = "Categories"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox41
        '
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(237, 321)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox41.Multiline = True
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox41.Size = New System.Drawing.Size(252, 17)
        Me.TextBox41.TabIndex = 190
        Me.TextBox41.Text = "    Departmental Employees"
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox39
        '
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(4, 304)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox39.Size = New System.Drawing.Size(730, 19)
        Me.TextBox39.TabIndex = 188
        Me.TextBox39.Text = "Staff Composition"
        '
        'TextBox37
        '
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(4, 285)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(730, 23)
        Me.TextBox37.TabIndex = 187
        Me.TextBox37.Text = "3.6 Staff Profile"
        '
        'dgvExtraCurricula
        '
        Me.dgvExtraCurricula.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvExtraCurricula.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgcActivity, Me.dgcParticipation})
        Me.dgvExtraCurricula.Location = New System.Drawing.Point(5, 46)
        Me.dgvExtraCurricula.Margin = New System.Windows.Forms.Padding(2)
        Me.dgvExtraCurricula.Name = "dgvExtraCurricula"
        Me.dgvExtraCurricula.RowTemplate.Height = 24
        Me.dgvExtraCurricula.Size = New System.Drawing.Size(729, 219)
        Me.dgvExtraCurricula.TabIndex = 61
        '
        'dgcActivity
        '
        Me.dgcActivity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dgcActivity.HeaderText = "List the Extra Curricula Activities Offered by the School"
        Me.dgcActivity.Name = "dgcActivity"
        Me.dgcActivity.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgcActivity.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.dgcActivity.Width = 560
        '
        'dgcParticipation
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        Me.dgcParticipation.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgcParticipation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dgcParticipation.HeaderText = "Level of active participation per activity."
        Me.dgcParticipation.Name = "dgcParticipation"
        Me.dgcParticipation.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.dgcParticipation.Width = 120
        '
        'TextBox61
        '
        Me.TextBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(5, 24)
        Me.TextBox61.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.Size = New System.Drawing.Size(730, 23)
        Me.TextBox61.TabIndex = 3
        Me.TextBox61.Text = "3.5 Extra Curricula Activities"
        '
        'tpSubjectQualifications
        '
        Me.tpSubjectQualifications.Controls.Add(Me.dgNotQualified)
        Me.tpSubjectQualifications.Controls.Add(Me.TextBox67)
        Me.tpSubjectQualifications.Location = New System.Drawing.Point(4, 22)
        Me.tpSubjectQualifications.Margin = New System.Windows.Forms.Padding(2)
        Me.tpSubjectQualifications.Name = "tpSubjectQualifications"
        Me.tpSubjectQualifications.Padding = New System.Windows.Forms.Padding(2)
        Me.tpSubjectQualifications.Size = New System.Drawing.Size(740, 567)
        Me.tpSubjectQualifications.TabIndex = 3
        Me.tpSubjectQualifications.Text = "SubjectQualifications"
        Me.tpSubjectQualifications.UseVisualStyleBackColor = True
        '
        'dgNotQualified
        '
        Me.dgNotQualified.AllowUserToAddRows = False
        Me.dgNotQualified.AllowUserToDeleteRows = False
        Me.dgNotQualified.AllowUserToResizeRows = False
        Me.dgNotQualified.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgNotQualified.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TeacherName, Me.QualifiedSubjName, Me.nQualifiedSubjName, Me.Duration, Me.EDID, Me.QualifiedSubjCode, Me.nQualifiedSubjCode})
        Me.dgNotQualified.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgNotQualified.Location = New System.Drawing.Point(7, 32)
        Me.dgNotQualified.Margin = New System.Windows.Forms.Padding(2)
        Me.dgNotQualified.Name = "dgNotQualified"
        Me.dgNotQualified.RowTemplate.Height = 24
        Me.dgNotQualified.Size = New System.Drawing.Size(729, 520)
        Me.dgNotQualified.TabIndex = 234
        '
        'TeacherName
        '
        Me.TeacherName.DataPropertyName = "TeacherName"
        Me.TeacherName.HeaderText = "Name of Teacher"
        Me.TeacherName.Name = "TeacherName"
        Me.TeacherName.Width = 150
        '
        'QualifiedSubjName
        '
        Me.QualifiedSubjName.DataPropertyName = "QualifiedSubjName"
        Me.QualifiedSubjName.HeaderText = "Subjects Teacher is Qualified to teach"
        Me.QualifiedSubjName.Name = "QualifiedSubjName"
        Me.QualifiedSubjName.ReadOnly = True
        Me.QualifiedSubjName.Width = 200
        '
        'nQualifiedSubjName
        '
        Me.nQualifiedSubjName.DataPropertyName = "nQualifiedSubjName"
        Me.nQualifiedSubjName.HeaderText = "Current Subjects Taught that teacher is not qualified to teach"
        Me.nQualifiedSubjName.Name = "nQualifiedSubjName"
        Me.nQualifiedSubjName.ReadOnly = True
        Me.nQualifiedSubjName.Width = 200
        '
        'Duration
        '
        Me.Duration.DataPropertyName = "Duration"
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.Yellow
        Me.Duration.DefaultCellStyle = DataGridViewCellStyle33
        Me.Duration.HeaderText = "Duration Of teaching the subject not qualified to teach"
        Me.Duration.Name = "Duration"
        Me.Duration.Width = 200
        '
        'EDID
        '
        Me.EDID.DataPropertyName = "EDID"
        Me.EDID.HeaderText = "Column3"
        Me.EDID.Name = "EDID"
        Me.EDID.Visible = False
        '
        'QualifiedSubjCode
        '
        Me.QualifiedSubjCode.DataPropertyName = "QualifiedSubjCode"
        Me.QualifiedSubjCode.HeaderText = "Column5"
        Me.QualifiedSubjCode.Name = "QualifiedSubjCode"
        Me.QualifiedSubjCode.Visible = False
        '
        'nQualifiedSubjCode
        '
        Me.nQualifiedSubjCode.DataPropertyName = "nQualifiedSubjCode"
        Me.nQualifiedSubjCode.HeaderText = "nQualifiedSubjCode"
        Me.nQualifiedSubjCode.Name = "nQualifiedSubjCode"
        Me.nQualifiedSubjCode.Visible = False
        '
        'TextBox67
        '
        Me.TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.Location = New System.Drawing.Point(7, 11)
        Me.TextBox67.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.ReadOnly = True
        Me.TextBox67.Size = New System.Drawing.Size(730, 23)
        Me.TextBox67.TabIndex = 231
        Me.TextBox67.Text = "3.8 Teachers Teaching Subjects Not Qualified to Teach"
        '
        'tpDevelopment_Attendance
        '
        Me.tpDevelopment_Attendance.Controls.Add(Me.dgQualifications)
        Me.tpDevelopment_Attendance.Controls.Add(Me.dgCourses)
        Me.tpDevelopment_Attendance.Controls.Add(Me.TextBox16)
        Me.tpDevelopment_Attendance.Controls.Add(Me.tbNrDeveloments)
        Me.tpDevelopment_Attendance.Controls.Add(Me.tbNrDevelopment)
        Me.tpDevelopment_Attendance.Controls.Add(Me.TextBox49)
        Me.tpDevelopment_Attendance.Location = New System.Drawing.Point(4, 22)
        Me.tpDevelopment_Attendance.Margin = New System.Windows.Forms.Padding(2)
        Me.tpDevelopment_Attendance.Name = "tpDevelopment_Attendance"
        Me.tpDevelopment_Attendance.Padding = New System.Windows.Forms.Padding(2)
        Me.tpDevelopment_Attendance.Size = New System.Drawing.Size(740, 567)
        Me.tpDevelopment_Attendance.TabIndex = 4
        Me.tpDevelopment_Attendance.Text = "Proffesional Development"
        Me.tpDevelopment_Attendance.UseVisualStyleBackColor = True
        '
        'dgQualifications
        '
        Me.dgQualifications.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgQualifications.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgcFormal, Me.dgcNrStaff})
        Me.dgQualifications.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgQualifications.Location = New System.Drawing.Point(5, 321)
        Me.dgQualifications.Margin = New System.Windows.Forms.Padding(2)
        Me.dgQualifications.Name = "dgQualifications"
        Me.dgQualifications.RowTemplate.Height = 24
        Me.dgQualifications.Size = New System.Drawing.Size(731, 244)
        Me.dgQualifications.TabIndex = 238
        '
        'dgcFormal
        '
        Me.dgcFormal.DataPropertyName = "FormalQualification"
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.White
        Me.dgcFormal.DefaultCellStyle = DataGridViewCellStyle34
        Me.dgcFormal.HeaderText = "List of formal qualifications attained during year of reporting"
        Me.dgcFormal.Name = "dgcFormal"
        Me.dgcFormal.Width = 560
        '
        'dgcNrStaff
        '
        Me.dgcNrStaff.DataPropertyName = "nrAttained"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        Me.dgcNrStaff.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgcNrStaff.HeaderText = "Number of staff members who attained the qualification"
        Me.dgcNrStaff.Name = "dgcNrStaff"
        Me.dgcNrStaff.Width = 130
        '
        'dgCourses
        '
        Me.dgCourses.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgCourses.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgcTrainingCourse, Me.dgcTrainingAttended, Me.dgcQuality, Me.dgcProvider})
        Me.dgCourses.Location = New System.Drawing.Point(5, 65)
        Me.dgCourses.Margin = New System.Windows.Forms.Padding(2)
        Me.dgCourses.Name = "dgCourses"
        Me.dgCourses.RowTemplate.Height = 24
        Me.dgCourses.Size = New System.Drawing.Size(731, 251)
        Me.dgCourses.TabIndex = 237
        '
        'dgcTrainingCourse
        '
        Me.dgcTrainingCourse.DataPropertyName = "Workshop"
        Me.dgcTrainingCourse.HeaderText = "List of Training courses/workshops attended by teachers during year of report"
        Me.dgcTrainingCourse.Name = "dgcTrainingCourse"
        Me.dgcTrainingCourse.Width = 300
        '
        'dgcTrainingAttended
        '
        Me.dgcTrainingAttended.DataPropertyName = "NrAttended"
        Me.dgcTrainingAttended.HeaderText = "Number of educators who attended the course/workshop"
        Me.dgcTrainingAttended.Name = "dgcTrainingAttended"
        Me.dgcTrainingAttended.Width = 115
        '
        'dgcQuality
        '
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        Me.dgcQuality.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgcQuality.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dgcQuality.HeaderText = "Rank the quality of the course/workshop (1=Poor, 2=Good, 3=Excellent)"
        Me.dgcQuality.Name = "dgcQuality"
        Me.dgcQuality.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'dgcProvider
        '
        Me.dgcProvider.DataPropertyName = "Provider"
        Me.dgcProvider.HeaderText = "Name of the training course/workshop provider"
        Me.dgcProvider.Name = "dgcProvider"
        Me.dgcProvider.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgcProvider.Width = 250
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(628, 36)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox16.Size = New System.Drawing.Size(110, 19)
        Me.TextBox16.TabIndex = 12
        '
        'tbNrDeveloments
        '
        Me.tbNrDeveloments.BackColor = System.Drawing.Color.Yellow
        Me.tbNrDeveloments.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNrDeveloments.Location = New System.Drawing.Point(494, 36)
        Me.tbNrDeveloments.Margin = New System.Windows.Forms.Padding(2)
        Me.tbNrDeveloments.Name = "tbNrDeveloments"
        Me.tbNrDeveloments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbNrDeveloments.Size = New System.Drawing.Size(141, 19)
        Me.tbNrDeveloments.TabIndex = 25
        Me.tbNrDeveloments.Text = "0"
        '
        'tbNrDevelopment
        '
        Me.tbNrDevelopment.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNrDevelopment.Location = New System.Drawing.Point(5, 36)
        Me.tbNrDevelopment.Margin = New System.Windows.Forms.Padding(2)
        Me.tbNrDevelopment.Name = "tbNrDevelopment"
        Me.tbNrDevelopment.ReadOnly = True
        Me.tbNrDevelopment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbNrDevelopment.Size = New System.Drawing.Size(491, 19)
        Me.tbNrDevelopment.TabIndex = 8
        Me.tbNrDevelopment.Text = "Number of teaching staff involved in professional development activities in year " & _
    "of report"
        '
        'TextBox49
        '
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(5, 17)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(732, 23)
        Me.TextBox49.TabIndex = 7
        Me.TextBox49.Text = "3.9 Professional Development"
        '
        'tbAttendances
        '
        Me.tbAttendances.Controls.Add(Me.txtNonAttendance)
        Me.tbAttendances.Controls.Add(Me.TextBox20)
        Me.tbAttendances.Controls.Add(Me.tbNEdTurnover)
        Me.tbAttendances.Controls.Add(Me.tbEdTurnover)
        Me.tbAttendances.Controls.Add(Me.TextBox69)
        Me.tbAttendances.Controls.Add(Me.TextBox56)
        Me.tbAttendances.Controls.Add(Me.tbNEDAttendance)
        Me.tbAttendances.Controls.Add(Me.tbEdAttendance)
        Me.tbAttendances.Controls.Add(Me.TextBox52)
        Me.tbAttendances.Controls.Add(Me.TextBox53)
        Me.tbAttendances.Controls.Add(Me.TextBox54)
        Me.tbAttendances.Controls.Add(Me.TextBox71)
        Me.tbAttendances.Controls.Add(Me.dgLAttendance)
        Me.tbAttendances.Controls.Add(Me.TextBox74)
        Me.tbAttendances.Location = New System.Drawing.Point(4, 22)
        Me.tbAttendances.Margin = New System.Windows.Forms.Padding(2)
        Me.tbAttendances.Name = "tbAttendances"
        Me.tbAttendances.Padding = New System.Windows.Forms.Padding(2)
        Me.tbAttendances.Size = New System.Drawing.Size(740, 567)
        Me.tbAttendances.TabIndex = 41
        Me.tbAttendances.Text = "Attendances"
        Me.tbAttendances.UseVisualStyleBackColor = True
        '
        'txtNonAttendance
        '
        Me.txtNonAttendance.BackColor = System.Drawing.Color.Yellow
        Me.txtNonAttendance.Location = New System.Drawing.Point(6, 339)
        Me.txtNonAttendance.Margin = New System.Windows.Forms.Padding(2)
        Me.txtNonAttendance.Multiline = True
        Me.txtNonAttendance.Name = "txtNonAttendance"
        Me.txtNonAttendance.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNonAttendance.Size = New System.Drawing.Size(732, 202)
        Me.txtNonAttendance.TabIndex = 200
        '
        'TextBox20
        '
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(6, 318)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(732, 23)
        Me.TextBox20.TabIndex = 199
        Me.TextBox20.Text = "3.12 Description on how non-attendance is managed by the school"
        '
        'tbNEdTurnover
        '
        Me.tbNEdTurnover.BackColor = System.Drawing.Color.Yellow
        Me.tbNEdTurnover.Location = New System.Drawing.Point(452, 53)
        Me.tbNEdTurnover.Margin = New System.Windows.Forms.Padding(2)
        Me.tbNEdTurnover.Multiline = True
        Me.tbNEdTurnover.Name = "tbNEdTurnover"
        Me.tbNEdTurnover.Size = New System.Drawing.Size(286, 35)
        Me.tbNEdTurnover.TabIndex = 198
        '
        'tbEdTurnover
        '
        Me.tbEdTurnover.BackColor = System.Drawing.Color.Yellow
        Me.tbEdTurnover.Location = New System.Drawing.Point(194, 53)
        Me.tbEdTurnover.Margin = New System.Windows.Forms.Padding(2)
        Me.tbEdTurnover.Multiline = True
        Me.tbEdTurnover.Name = "tbEdTurnover"
        Me.tbEdTurnover.Size = New System.Drawing.Size(259, 35)
        Me.tbEdTurnover.TabIndex = 197
        '
        'TextBox69
        '
        Me.TextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.Location = New System.Drawing.Point(452, 38)
        Me.TextBox69.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.ReadOnly = True
        Me.TextBox69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox69.Size = New System.Drawing.Size(286, 19)
        Me.TextBox69.TabIndex = 196
        Me.TextBox69.Text = "Reason for Non-Educator Turnover"
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox56
        '
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(194, 38)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox56.Size = New System.Drawing.Size(259, 19)
        Me.TextBox56.TabIndex = 195
        Me.TextBox56.Text = "Reason for Educator Turnover"
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbNEDAttendance
        '
        Me.tbNEDAttendance.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNEDAttendance.Location = New System.Drawing.Point(98, 69)
        Me.tbNEDAttendance.Margin = New System.Windows.Forms.Padding(2)
        Me.tbNEDAttendance.Name = "tbNEDAttendance"
        Me.tbNEDAttendance.ReadOnly = True
        Me.tbNEDAttendance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbNEDAttendance.Size = New System.Drawing.Size(100, 19)
        Me.tbNEDAttendance.TabIndex = 194
        Me.tbNEDAttendance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbEdAttendance
        '
        Me.tbEdAttendance.BackColor = System.Drawing.SystemColors.Control
        Me.tbEdAttendance.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEdAttendance.Location = New System.Drawing.Point(6, 69)
        Me.tbEdAttendance.Margin = New System.Windows.Forms.Padding(2)
        Me.tbEdAttendance.MaxLength = 3
        Me.tbEdAttendance.Name = "tbEdAttendance"
        Me.tbEdAttendance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbEdAttendance.Size = New System.Drawing.Size(95, 19)
        Me.tbEdAttendance.TabIndex = 193
        Me.tbEdAttendance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox52
        '
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(98, 53)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox52.Size = New System.Drawing.Size(100, 19)
        Me.TextBox52.TabIndex = 192
        Me.TextBox52.Text = "Non-Educators"
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox53
        '
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(6, 53)
        Me.TextBox53.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        Me.TextBox53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox53.Size = New System.Drawing.Size(95, 19)
        Me.TextBox53.TabIndex = 191
        Me.TextBox53.Text = "Educators"
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox54
        '
        Me.TextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(6, 38)
        Me.TextBox54.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.ReadOnly = True
        Me.TextBox54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox54.Size = New System.Drawing.Size(191, 19)
        Me.TextBox54.TabIndex = 190
        Me.TextBox54.Text = "Average Staff attendance rate (in %)"
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox71
        '
        Me.TextBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.Location = New System.Drawing.Point(6, 18)
        Me.TextBox71.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.ReadOnly = True
        Me.TextBox71.Size = New System.Drawing.Size(732, 23)
        Me.TextBox71.TabIndex = 189
        Me.TextBox71.Text = "3.10 Educators Attendance"
        '
        'dgLAttendance
        '
        Me.dgLAttendance.AllowUserToAddRows = False
        Me.dgLAttendance.AllowUserToDeleteRows = False
        Me.dgLAttendance.AllowUserToResizeColumns = False
        Me.dgLAttendance.AllowUserToResizeRows = False
        Me.dgLAttendance.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgLAttendance.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgLAttendance.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgLAttendance.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgcTerm})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgLAttendance.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgLAttendance.Enabled = False
        Me.dgLAttendance.Location = New System.Drawing.Point(6, 128)
        Me.dgLAttendance.Margin = New System.Windows.Forms.Padding(2)
        Me.dgLAttendance.Name = "dgLAttendance"
        Me.dgLAttendance.RowHeadersVisible = False
        Me.dgLAttendance.RowTemplate.Height = 24
        Me.dgLAttendance.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgLAttendance.Size = New System.Drawing.Size(731, 159)
        Me.dgLAttendance.TabIndex = 185
        '
        'dgcTerm
        '
        Me.dgcTerm.DataPropertyName = "Term"
        Me.dgcTerm.HeaderText = "Term"
        Me.dgcTerm.Name = "dgcTerm"
        '
        'TextBox74
        '
        Me.TextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(6, 107)
        Me.TextBox74.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.ReadOnly = True
        Me.TextBox74.Size = New System.Drawing.Size(732, 23)
        Me.TextBox74.TabIndex = 183
        Me.TextBox74.Text = "3.11 Learner attendance for each Grade"
        '
        'tpPerformance
        '
        Me.tpPerformance.Controls.Add(Me.TextBox27)
        Me.tpPerformance.Controls.Add(Me.Label4)
        Me.tpPerformance.Controls.Add(Me.TextBox122)
        Me.tpPerformance.Controls.Add(Me.TextBox121)
        Me.tpPerformance.Controls.Add(Me.TextBox113)
        Me.tpPerformance.Controls.Add(Me.tb9LBelow)
        Me.tpPerformance.Controls.Add(Me.tb6LBelow)
        Me.tpPerformance.Controls.Add(Me.tb3LBelow)
        Me.tpPerformance.Controls.Add(Me.TextBox109)
        Me.tpPerformance.Controls.Add(Me.tb9LAbove)
        Me.tpPerformance.Controls.Add(Me.tb6LAbove)
        Me.tpPerformance.Controls.Add(Me.tb3LAbove)
        Me.tpPerformance.Controls.Add(Me.TextBox105)
        Me.tpPerformance.Controls.Add(Me.tb9LAvgS)
        Me.tpPerformance.Controls.Add(Me.tb6LAvgS)
        Me.tpPerformance.Controls.Add(Me.tb3LAvgS)
        Me.tpPerformance.Controls.Add(Me.TextBox101)
        Me.tpPerformance.Controls.Add(Me.tb9LAvg)
        Me.tpPerformance.Controls.Add(Me.tb6LAvg)
        Me.tpPerformance.Controls.Add(Me.tb3LAvg)
        Me.tpPerformance.Controls.Add(Me.TextBox97)
        Me.tpPerformance.Controls.Add(Me.tb9NBelow)
        Me.tpPerformance.Controls.Add(Me.tb6NBelow)
        Me.tpPerformance.Controls.Add(Me.tb3NBelow)
        Me.tpPerformance.Controls.Add(Me.TextBox93)
        Me.tpPerformance.Controls.Add(Me.tb9NAbove)
        Me.tpPerformance.Controls.Add(Me.tb6NAbove)
        Me.tpPerformance.Controls.Add(Me.tb3NAbove)
        Me.tpPerformance.Controls.Add(Me.TextBox89)
        Me.tpPerformance.Controls.Add(Me.tb9NAvgS)
        Me.tpPerformance.Controls.Add(Me.tb6NAvgS)
        Me.tpPerformance.Controls.Add(Me.tb3NAvgS)
        Me.tpPerformance.Controls.Add(Me.TextBox85)
        Me.tpPerformance.Controls.Add(Me.tb9NAvg)
        Me.tpPerformance.Controls.Add(Me.tb6NAvg)
        Me.tpPerformance.Controls.Add(Me.tb3NAvg)
        Me.tpPerformance.Controls.Add(Me.TextBox84)
        Me.tpPerformance.Controls.Add(Me.TextBox2)
        Me.tpPerformance.Controls.Add(Me.TextBox3)
        Me.tpPerformance.Controls.Add(Me.TextBox82)
        Me.tpPerformance.Controls.Add(Me.TextBox83)
        Me.tpPerformance.Location = New System.Drawing.Point(4, 22)
        Me.tpPerformance.Margin = New System.Windows.Forms.Padding(2)
        Me.tpPerformance.Name = "tpPerformance"
        Me.tpPerformance.Padding = New System.Windows.Forms.Padding(2)
        Me.tpPerformance.Size = New System.Drawing.Size(740, 567)
        Me.tpPerformance.TabIndex = 44
        Me.tpPerformance.Text = "Performance"
        Me.tpPerformance.UseVisualStyleBackColor = True
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(4, 23)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(730, 23)
        Me.TextBox27.TabIndex = 123
        Me.TextBox27.Text = "4.1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 1)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(214, 20)
        Me.Label4.TabIndex = 122
        Me.Label4.Text = "4. Academic Performance"
        '
        'TextBox122
        '
        Me.TextBox122.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox122.Location = New System.Drawing.Point(4, 133)
        Me.TextBox122.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox122.Multiline = True
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.ReadOnly = True
        Me.TextBox122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox122.Size = New System.Drawing.Size(208, 72)
        Me.TextBox122.TabIndex = 121
        Me.TextBox122.Text = ControlChars.CrLf & ControlChars.CrLf & "Literacy"
        Me.TextBox122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox121
        '
        Me.TextBox121.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox121.Location = New System.Drawing.Point(4, 62)
        Me.TextBox121.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox121.Multiline = True
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.ReadOnly = True
        Me.TextBox121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox121.Size = New System.Drawing.Size(208, 72)
        Me.TextBox121.TabIndex = 120
        Me.TextBox121.Text = ControlChars.CrLf & ControlChars.CrLf & "Numeracy"
        Me.TextBox121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox113
        '
        Me.TextBox113.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox113.Location = New System.Drawing.Point(211, 187)
        Me.TextBox113.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.ReadOnly = True
        Me.TextBox113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox113.Size = New System.Drawing.Size(381, 19)
        Me.TextBox113.TabIndex = 119
        Me.TextBox113.Text = "Percentage of learners below the national minimum standard"
        Me.TextBox113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb9LBelow
        '
        Me.tb9LBelow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9LBelow.Location = New System.Drawing.Point(683, 187)
        Me.tb9LBelow.Margin = New System.Windows.Forms.Padding(2)
        Me.tb9LBelow.Name = "tb9LBelow"
        Me.tb9LBelow.ReadOnly = True
        Me.tb9LBelow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb9LBelow.Size = New System.Drawing.Size(51, 19)
        Me.tb9LBelow.TabIndex = 118
        Me.tb9LBelow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb6LBelow
        '
        Me.tb6LBelow.AcceptsReturn = True
        Me.tb6LBelow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6LBelow.Location = New System.Drawing.Point(635, 187)
        Me.tb6LBelow.Margin = New System.Windows.Forms.Padding(2)
        Me.tb6LBelow.Name = "tb6LBelow"
        Me.tb6LBelow.ReadOnly = True
        Me.tb6LBelow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb6LBelow.Size = New System.Drawing.Size(51, 19)
        Me.tb6LBelow.TabIndex = 117
        Me.tb6LBelow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3LBelow
        '
        Me.tb3LBelow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3LBelow.Location = New System.Drawing.Point(587, 187)
        Me.tb3LBelow.Margin = New System.Windows.Forms.Padding(2)
        Me.tb3LBelow.Name = "tb3LBelow"
        Me.tb3LBelow.ReadOnly = True
        Me.tb3LBelow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb3LBelow.Size = New System.Drawing.Size(51, 19)
        Me.tb3LBelow.TabIndex = 116
        Me.tb3LBelow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox109
        '
        Me.TextBox109.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox109.Location = New System.Drawing.Point(211, 169)
        Me.TextBox109.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.ReadOnly = True
        Me.TextBox109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox109.Size = New System.Drawing.Size(381, 19)
        Me.TextBox109.TabIndex = 115
        Me.TextBox109.Text = "Percentage of learners at or above the national minimum standard"
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb9LAbove
        '
        Me.tb9LAbove.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9LAbove.Location = New System.Drawing.Point(683, 169)
        Me.tb9LAbove.Margin = New System.Windows.Forms.Padding(2)
        Me.tb9LAbove.Name = "tb9LAbove"
        Me.tb9LAbove.ReadOnly = True
        Me.tb9LAbove.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb9LAbove.Size = New System.Drawing.Size(51, 19)
        Me.tb9LAbove.TabIndex = 114
        Me.tb9LAbove.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb6LAbove
        '
        Me.tb6LAbove.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6LAbove.Location = New System.Drawing.Point(635, 169)
        Me.tb6LAbove.Margin = New System.Windows.Forms.Padding(2)
        Me.tb6LAbove.Name = "tb6LAbove"
        Me.tb6LAbove.ReadOnly = True
        Me.tb6LAbove.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb6LAbove.Size = New System.Drawing.Size(51, 19)
        Me.tb6LAbove.TabIndex = 113
        Me.tb6LAbove.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3LAbove
        '
        Me.tb3LAbove.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3LAbove.Location = New System.Drawing.Point(587, 169)
        Me.tb3LAbove.Margin = New System.Windows.Forms.Padding(2)
        Me.tb3LAbove.Name = "tb3LAbove"
        Me.tb3LAbove.ReadOnly = True
        Me.tb3LAbove.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb3LAbove.Size = New System.Drawing.Size(51, 19)
        Me.tb3LAbove.TabIndex = 112
        Me.tb3LAbove.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox105
        '
        Me.TextBox105.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox105.Location = New System.Drawing.Point(211, 152)
        Me.TextBox105.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.ReadOnly = True
        Me.TextBox105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox105.Size = New System.Drawing.Size(381, 19)
        Me.TextBox105.TabIndex = 111
        Me.TextBox105.Text = "Average score for the school"
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb9LAvgS
        '
        Me.tb9LAvgS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9LAvgS.Location = New System.Drawing.Point(683, 152)
        Me.tb9LAvgS.Margin = New System.Windows.Forms.Padding(2)
        Me.tb9LAvgS.Name = "tb9LAvgS"
        Me.tb9LAvgS.ReadOnly = True
        Me.tb9LAvgS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb9LAvgS.Size = New System.Drawing.Size(51, 19)
        Me.tb9LAvgS.TabIndex = 110
        Me.tb9LAvgS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb6LAvgS
        '
        Me.tb6LAvgS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6LAvgS.Location = New System.Drawing.Point(635, 152)
        Me.tb6LAvgS.Margin = New System.Windows.Forms.Padding(2)
        Me.tb6LAvgS.Name = "tb6LAvgS"
        Me.tb6LAvgS.ReadOnly = True
        Me.tb6LAvgS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb6LAvgS.Size = New System.Drawing.Size(51, 19)
        Me.tb6LAvgS.TabIndex = 109
        Me.tb6LAvgS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3LAvgS
        '
        Me.tb3LAvgS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3LAvgS.Location = New System.Drawing.Point(587, 152)
        Me.tb3LAvgS.Margin = New System.Windows.Forms.Padding(2)
        Me.tb3LAvgS.Name = "tb3LAvgS"
        Me.tb3LAvgS.ReadOnly = True
    End Sub

End Class
