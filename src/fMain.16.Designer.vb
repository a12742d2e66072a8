Partial Class fMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'tpLearnerInfo
        '
        Me.tpLearnerInfo.Controls.Add(Me.TextBox28)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox35)
        Me.tpLearnerInfo.Controls.Add(Me.gbHomework)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox34)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox26)
        Me.tpLearnerInfo.Controls.Add(Me.gbAGM)
        Me.tpLearnerInfo.Controls.Add(Me.gbSIM)
        Me.tpLearnerInfo.Controls.Add(Me.gbPI)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox29)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox30)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox31)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox33)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox17)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox25)
        Me.tpLearnerInfo.Controls.Add(Me.gbCI)
        Me.tpLearnerInfo.Controls.Add(Me.gbEP)
        Me.tpLearnerInfo.Controls.Add(Me.gbMR)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox24)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox22)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox21)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox19)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox1)
        Me.tpLearnerInfo.Controls.Add(Me.Label15)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox87)
        Me.tpLearnerInfo.Controls.Add(Me.tbExpulsionsConNr)
        Me.tpLearnerInfo.Controls.Add(Me.tbExpulsionsRecNr)
        Me.tpLearnerInfo.Controls.Add(Me.tbSuspensionsNr)
        Me.tpLearnerInfo.Controls.Add(Me.tbHearingsNr)
        Me.tpLearnerInfo.Controls.Add(Me.tbActionsNr)
        Me.tpLearnerInfo.Controls.Add(Me.tbIncidentsNr)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox15)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox14)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox13)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox12)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox11)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox10)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox9)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox8)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox7)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox5)
        Me.tpLearnerInfo.Controls.Add(Me.tbDisciplineYear)
        Me.tpLearnerInfo.Controls.Add(Me.TextBox4)
        Me.tpLearnerInfo.Controls.Add(Me.dgLearners)
        Me.tpLearnerInfo.Location = New System.Drawing.Point(4, 22)
        Me.tpLearnerInfo.Margin = New System.Windows.Forms.Padding(2)
        Me.tpLearnerInfo.Name = "tpLearnerInfo"
        Me.tpLearnerInfo.Padding = New System.Windows.Forms.Padding(2)
        Me.tpLearnerInfo.Size = New System.Drawing.Size(740, 567)
        Me.tpLearnerInfo.TabIndex = 2
        Me.tpLearnerInfo.Text = "LearnerInfo"
        Me.tpLearnerInfo.UseVisualStyleBackColor = True
        '
        'TextBox28
        '
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(5, 420)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(730, 23)
        Me.TextBox28.TabIndex = 300
        Me.TextBox28.Text = "3.4 Parental Involvement"
        '
        'TextBox35
        '
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(5, 466)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox35.Size = New System.Drawing.Size(430, 19)
        Me.TextBox35.TabIndex = 301
        Me.TextBox35.Text = "3.4.1 Parents' supervision of homework"
        '
        'gbHomework
        '
        Me.gbHomework.BackColor = System.Drawing.Color.Yellow
        Me.gbHomework.Controls.Add(Me.rad341High)
        Me.gbHomework.Controls.Add(Me.rad341Mod)
        Me.gbHomework.Controls.Add(Me.rad341Low)
        Me.gbHomework.Location = New System.Drawing.Point(435, 464)
        Me.gbHomework.Margin = New System.Windows.Forms.Padding(2)
        Me.gbHomework.Name = "gbHomework"
        Me.gbHomework.Padding = New System.Windows.Forms.Padding(2)
        Me.gbHomework.Size = New System.Drawing.Size(300, 22)
        Me.gbHomework.TabIndex = 310
        Me.gbHomework.TabStop = False
        '
        'rad341High
        '
        Me.rad341High.AutoSize = True
        Me.rad341High.Location = New System.Drawing.Point(43, 5)
        Me.rad341High.Margin = New System.Windows.Forms.Padding(2)
        Me.rad341High.Name = "rad341High"
        Me.rad341High.Size = New System.Drawing.Size(14, 13)
        Me.rad341High.TabIndex = 0
        Me.rad341High.TabStop = True
        Me.rad341High.UseVisualStyleBackColor = True
        '
        'rad341Mod
        '
        Me.rad341Mod.AutoSize = True
        Me.rad341Mod.Location = New System.Drawing.Point(143, 5)
        Me.rad341Mod.Margin = New System.Windows.Forms.Padding(2)
        Me.rad341Mod.Name = "rad341Mod"
        Me.rad341Mod.Size = New System.Drawing.Size(14, 13)
        Me.rad341Mod.TabIndex = 1
        Me.rad341Mod.TabStop = True
        Me.rad341Mod.UseVisualStyleBackColor = True
        '
        'rad341Low
        '
        Me.rad341Low.AutoSize = True
        Me.rad341Low.Location = New System.Drawing.Point(243, 5)
        Me.rad341Low.Margin = New System.Windows.Forms.Padding(2)
        Me.rad341Low.Name = "rad341Low"
        Me.rad341Low.Size = New System.Drawing.Size(14, 13)
        Me.rad341Low.TabIndex = 2
        Me.rad341Low.TabStop = True
        Me.rad341Low.UseVisualStyleBackColor = True
        '
        'TextBox34
        '
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(5, 488)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox34.Size = New System.Drawing.Size(430, 19)
        Me.TextBox34.TabIndex = 302
        Me.TextBox34.Text = "3.4.2 Attendance of the annual general meeting"
        '
        'gbAGM
        '
        Me.gbAGM.BackColor = System.Drawing.Color.Yellow
        Me.gbAGM.Controls.Add(Me.rad342High)
        Me.gbAGM.Controls.Add(Me.rad342Mod)
        Me.gbAGM.Controls.Add(Me.rad342Low)
        Me.gbAGM.Location = New System.Drawing.Point(435, 486)
        Me.gbAGM.Margin = New System.Windows.Forms.Padding(2)
        Me.gbAGM.Name = "gbAGM"
        Me.gbAGM.Padding = New System.Windows.Forms.Padding(2)
        Me.gbAGM.Size = New System.Drawing.Size(300, 22)
        Me.gbAGM.TabIndex = 311
        Me.gbAGM.TabStop = False
        '
        'rad342High
        '
        Me.rad342High.AutoSize = True
        Me.rad342High.Location = New System.Drawing.Point(43, 5)
        Me.rad342High.Margin = New System.Windows.Forms.Padding(2)
        Me.rad342High.Name = "rad342High"
        Me.rad342High.Size = New System.Drawing.Size(14, 13)
        Me.rad342High.TabIndex = 0
        Me.rad342High.TabStop = True
        Me.rad342High.UseVisualStyleBackColor = True
        '
        'rad342Mod
        '
        Me.rad342Mod.AutoSize = True
        Me.rad342Mod.Location = New System.Drawing.Point(143, 5)
        Me.rad342Mod.Margin = New System.Windows.Forms.Padding(2)
        Me.rad342Mod.Name = "rad342Mod"
        Me.rad342Mod.Size = New System.Drawing.Size(14, 13)
        Me.rad342Mod.TabIndex = 1
        Me.rad342Mod.TabStop = True
        Me.rad342Mod.UseVisualStyleBackColor = True
        '
        'rad342Low
        '
        Me.rad342Low.AutoSize = True
        Me.rad342Low.Location = New System.Drawing.Point(243, 5)
        Me.rad342Low.Margin = New System.Windows.Forms.Padding(2)
        Me.rad342Low.Name = "rad342Low"
        Me.rad342Low.Size = New System.Drawing.Size(14, 13)
        Me.rad342Low.TabIndex = 2
        Me.rad342Low.TabStop = True
        Me.rad342Low.UseVisualStyleBackColor = True
        '
        'TextBox26
        '
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(5, 510)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox26.Size = New System.Drawing.Size(430, 19)
        Me.TextBox26.TabIndex = 303
        Me.TextBox26.Text = "3.4.3 Attendance of subject meetings"
        '
        'gbSIM
        '
        Me.gbSIM.BackColor = System.Drawing.Color.Yellow
        Me.gbSIM.Controls.Add(Me.rad343High)
        Me.gbSIM.Controls.Add(Me.rad343Mod)
        Me.gbSIM.Controls.Add(Me.rad343Low)
        Me.gbSIM.Location = New System.Drawing.Point(435, 508)
        Me.gbSIM.Margin = New System.Windows.Forms.Padding(2)
        Me.gbSIM.Name = "gbSIM"
        Me.gbSIM.Padding = New System.Windows.Forms.Padding(2)
        Me.gbSIM.Size = New System.Drawing.Size(300, 22)
        Me.gbSIM.TabIndex = 312
        Me.gbSIM.TabStop = False
        '
        'rad343High
        '
        Me.rad343High.AutoSize = True
        Me.rad343High.Location = New System.Drawing.Point(43, 5)
        Me.rad343High.Margin = New System.Windows.Forms.Padding(2)
        Me.rad343High.Name = "rad343High"
        Me.rad343High.Size = New System.Drawing.Size(14, 13)
        Me.rad343High.TabIndex = 0
        Me.rad343High.TabStop = True
        Me.rad343High.UseVisualStyleBackColor = True
        '
        'rad343Mod
        '
        Me.rad343Mod.AutoSize = True
        Me.rad343Mod.Location = New System.Drawing.Point(143, 5)
        Me.rad343Mod.Margin = New System.Windows.Forms.Padding(2)
        Me.rad343Mod.Name = "rad343Mod"
        Me.rad343Mod.Size = New System.Drawing.Size(14, 13)
        Me.rad343Mod.TabIndex = 1
        Me.rad343Mod.TabStop = True
        Me.rad343Mod.UseVisualStyleBackColor = True
        '
        'rad343Low
        '
        Me.rad343Low.AutoSize = True
        Me.rad343Low.Location = New System.Drawing.Point(243, 5)
        Me.rad343Low.Margin = New System.Windows.Forms.Padding(2)
        Me.rad343Low.Name = "rad343Low"
        Me.rad343Low.Size = New System.Drawing.Size(14, 13)
        Me.rad343Low.TabIndex = 2
        Me.rad343Low.TabStop = True
        Me.rad343Low.UseVisualStyleBackColor = True
        '
        'TextBox29
        '
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(5, 532)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox29.Size = New System.Drawing.Size(430, 19)
        Me.TextBox29.TabIndex = 304
        Me.TextBox29.Text = "3.4.4 Attendance of parent days"
        '
        'gbPI
        '
        Me.gbPI.BackColor = System.Drawing.Color.Yellow
        Me.gbPI.Controls.Add(Me.rad344High)
        Me.gbPI.Controls.Add(Me.rad344Mod)
        Me.gbPI.Controls.Add(Me.rad344Low)
        Me.gbPI.Location = New System.Drawing.Point(435, 530)
        Me.gbPI.Margin = New System.Windows.Forms.Padding(2)
        Me.gbPI.Name = "gbPI"
        Me.gbPI.Padding = New System.Windows.Forms.Padding(2)
        Me.gbPI.Size = New System.Drawing.Size(300, 22)
        Me.gbPI.TabIndex = 313
        Me.gbPI.TabStop = False
        '
        'rad344High
        '
        Me.rad344High.AutoSize = True
        Me.rad344High.Location = New System.Drawing.Point(43, 5)
        Me.rad344High.Margin = New System.Windows.Forms.Padding(2)
        Me.rad344High.Name = "rad344High"
        Me.rad344High.Size = New System.Drawing.Size(14, 13)
        Me.rad344High.TabIndex = 0
        Me.rad344High.TabStop = True
        Me.rad344High.UseVisualStyleBackColor = True
        '
        'rad344Mod
        '
        Me.rad344Mod.AutoSize = True
        Me.rad344Mod.Location = New System.Drawing.Point(143, 5)
        Me.rad344Mod.Margin = New System.Windows.Forms.Padding(2)
        Me.rad344Mod.Name = "rad344Mod"
        Me.rad344Mod.Size = New System.Drawing.Size(14, 13)
        Me.rad344Mod.TabIndex = 1
        Me.rad344Mod.TabStop = True
        Me.rad344Mod.UseVisualStyleBackColor = True
        '
        'rad344Low
        '
        Me.rad344Low.AutoSize = True
        Me.rad344Low.Location = New System.Drawing.Point(243, 5)
        Me.rad344Low.Margin = New System.Windows.Forms.Padding(2)
        Me.rad344Low.Name = "rad344Low"
        Me.rad344Low.Size = New System.Drawing.Size(14, 13)
        Me.rad344Low.TabIndex = 2
        Me.rad344Low.TabStop = True
        Me.rad344Low.UseVisualStyleBackColor = True
        '
        'TextBox30
        '
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(435, 443)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox30.Size = New System.Drawing.Size(100, 19)
        Me.TextBox30.TabIndex = 320
        Me.TextBox30.Text = "High"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(535, 443)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox31.Size = New System.Drawing.Size(100, 19)
        Me.TextBox31.TabIndex = 320
        Me.TextBox31.Text = "Moderate"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox33
        '
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(635, 443)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox33.Size = New System.Drawing.Size(100, 19)
        Me.TextBox33.TabIndex = 320
        Me.TextBox33.Text = "Low"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox87
        '
        Me.TextBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox87.Location = New System.Drawing.Point(5, 306)
        Me.TextBox87.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.ReadOnly = True
        Me.TextBox87.Size = New System.Drawing.Size(730, 23)
        Me.TextBox87.TabIndex = 330
        Me.TextBox87.Text = "3.3 Social Context"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(5, 329)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(430, 19)
        Me.TextBox1.TabIndex = 331
        Me.TextBox1.Text = "Rate each of the following as High, Moderate or Low"
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(5, 352)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox17.Size = New System.Drawing.Size(430, 19)
        Me.TextBox17.TabIndex = 332
        Me.TextBox17.Text = "3.3.1 Community interest in the school"
        '
        'gbCI
        '
        Me.gbCI.BackColor = System.Drawing.Color.Yellow
        Me.gbCI.Controls.Add(Me.rad321High)
        Me.gbCI.Controls.Add(Me.rad321Mod)
        Me.gbCI.Controls.Add(Me.rad321Low)
        Me.gbCI.Location = New System.Drawing.Point(435, 350)
        Me.gbCI.Margin = New System.Windows.Forms.Padding(2)
        Me.gbCI.Name = "gbCI"
        Me.gbCI.Padding = New System.Windows.Forms.Padding(2)
        Me.gbCI.Size = New System.Drawing.Size(300, 22)
        Me.gbCI.TabIndex = 340
        Me.gbCI.TabStop = False
        '
        'rad321High
        '
        Me.rad321High.AutoSize = True
        Me.rad321High.Location = New System.Drawing.Point(43, 5)
        Me.rad321High.Margin = New System.Windows.Forms.Padding(2)
        Me.rad321High.Name = "rad321High"
        Me.rad321High.Size = New System.Drawing.Size(14, 13)
        Me.rad321High.TabIndex = 0
        Me.rad321High.TabStop = True
        Me.rad321High.UseVisualStyleBackColor = True
        '
        'rad321Mod
        '
        Me.rad321Mod.AutoSize = True
        Me.rad321Mod.Location = New System.Drawing.Point(143, 5)
        Me.rad321Mod.Margin = New System.Windows.Forms.Padding(2)
        Me.rad321Mod.Name = "rad321Mod"
        Me.rad321Mod.Size = New System.Drawing.Size(14, 13)
        Me.rad321Mod.TabIndex = 1
        Me.rad321Mod.TabStop = True
        Me.rad321Mod.UseVisualStyleBackColor = True
        '
        'rad321Low
        '
        Me.rad321Low.AutoSize = True
        Me.rad321Low.Location = New System.Drawing.Point(243, 5)
        Me.rad321Low.Margin = New System.Windows.Forms.Padding(2)
        Me.rad321Low.Name = "rad321Low"
        Me.rad321Low.Size = New System.Drawing.Size(14, 13)
        Me.rad321Low.TabIndex = 2
        Me.rad321Low.TabStop = True
        Me.rad321Low.UseVisualStyleBackColor = True
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(5, 374)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox24.Size = New System.Drawing.Size(430, 19)
        Me.TextBox24.TabIndex = 333
        Me.TextBox24.Text = "3.3.2 Employment profile of the parents"
        '
        'gbEP
        '
        Me.gbEP.BackColor = System.Drawing.Color.Yellow
        Me.gbEP.Controls.Add(Me.rad322High)
        Me.gbEP.Controls.Add(Me.rad322Mod)
        Me.gbEP.Controls.Add(Me.rad322Low)
        Me.gbEP.Location = New System.Drawing.Point(435, 372)
        Me.gbEP.Margin = New System.Windows.Forms.Padding(2)
        Me.gbEP.Name = "gbEP"
        Me.gbEP.Padding = New System.Windows.Forms.Padding(2)
        Me.gbEP.Size = New System.Drawing.Size(300, 22)
        Me.gbEP.TabIndex = 341
        Me.gbEP.TabStop = False
        '
        'rad322High
        '
        Me.rad322High.AutoSize = True
        Me.rad322High.Location = New System.Drawing.Point(43, 5)
        Me.rad322High.Margin = New System.Windows.Forms.Padding(2)
        Me.rad322High.Name = "rad322High"
        Me.rad322High.Size = New System.Drawing.Size(14, 13)
        Me.rad322High.TabIndex = 0
        Me.rad322High.TabStop = True
        Me.rad322High.UseVisualStyleBackColor = True
        '
        'rad322Mod
        '
        Me.rad322Mod.AutoSize = True
        Me.rad322Mod.Location = New System.Drawing.Point(143, 5)
        Me.rad322Mod.Margin = New System.Windows.Forms.Padding(2)
        Me.rad322Mod.Name = "rad322Mod"
        Me.rad322Mod.Size = New System.Drawing.Size(14, 13)
        Me.rad322Mod.TabIndex = 1
        Me.rad322Mod.TabStop = True
        Me.rad322Mod.UseVisualStyleBackColor = True
        '
        'rad322Low
        '
        Me.rad322Low.AutoSize = True
        Me.rad322Low.Location = New System.Drawing.Point(243, 5)
        Me.rad322Low.Margin = New System.Windows.Forms.Padding(2)
        Me.rad322Low.Name = "rad322Low"
        Me.rad322Low.Size = New System.Drawing.Size(14, 13)
        Me.rad322Low.TabIndex = 2
        Me.rad322Low.TabStop = True
        Me.rad322Low.UseVisualStyleBackColor = True
        '
        'TextBox22
        '
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(5, 396)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox22.Size = New System.Drawing.Size(430, 19)
        Me.TextBox22.TabIndex = 334
        Me.TextBox22.Text = "3.3.3 Mortality rate of the parents"
        '
        'gbMR
        '
        Me.gbMR.BackColor = System.Drawing.Color.Yellow
        Me.gbMR.Controls.Add(Me.rad333High)
        Me.gbMR.Controls.Add(Me.rad333Mod)
        Me.gbMR.Controls.Add(Me.rad333Low)
        Me.gbMR.Location = New System.Drawing.Point(435, 394)
        Me.gbMR.Margin = New System.Windows.Forms.Padding(2)
        Me.gbMR.Name = "gbMR"
        Me.gbMR.Padding = New System.Windows.Forms.Padding(2)
        Me.gbMR.Size = New System.Drawing.Size(300, 22)
        Me.gbMR.TabIndex = 342
        Me.gbMR.TabStop = False
        '
        'rad333High
        '
        Me.rad333High.AutoSize = True
        Me.rad333High.Location = New System.Drawing.Point(43, 5)
        Me.rad333High.Margin = New System.Windows.Forms.Padding(2)
        Me.rad333High.Name = "rad333High"
        Me.rad333High.Size = New System.Drawing.Size(14, 13)
        Me.rad333High.TabIndex = 0
        Me.rad333High.TabStop = True
        Me.rad333High.UseVisualStyleBackColor = True
        '
        'rad333Mod
        '
        Me.rad333Mod.AutoSize = True
        Me.rad333Mod.Location = New System.Drawing.Point(143, 5)
        Me.rad333Mod.Margin = New System.Windows.Forms.Padding(2)
        Me.rad333Mod.Name = "rad333Mod"
        Me.rad333Mod.Size = New System.Drawing.Size(14, 13)
        Me.rad333Mod.TabIndex = 1
        Me.rad333Mod.TabStop = True
        Me.rad333Mod.UseVisualStyleBackColor = True
        '
        'rad333Low
        '
        Me.rad333Low.AutoSize = True
        Me.rad333Low.Location = New System.Drawing.Point(243, 5)
        Me.rad333Low.Margin = New System.Windows.Forms.Padding(2)
        Me.rad333Low.Name = "rad333Low"
        Me.rad333Low.Size = New System.Drawing.Size(14, 13)
        Me.rad333Low.TabIndex = 2
        Me.rad333Low.TabStop = True
        Me.rad333Low.UseVisualStyleBackColor = True
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(435, 329)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox25.Size = New System.Drawing.Size(100, 19)
        Me.TextBox25.TabIndex = 350
        Me.TextBox25.Text = "High"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(535, 329)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox21.Size = New System.Drawing.Size(100, 19)
        Me.TextBox21.TabIndex = 350
        Me.TextBox21.Text = "Moderate"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(635, 329)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox19.Size = New System.Drawing.Size(100, 19)
        Me.TextBox19.TabIndex = 350
        Me.TextBox19.Text = "Low"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(14, 1)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(196, 20)
        Me.Label15.TabIndex = 360
        Me.Label15.Text = "3. Learner Information"
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(5, 186)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox15.Size = New System.Drawing.Size(578, 19)
        Me.TextBox15.TabIndex = 370
        Me.TextBox15.Text = "Number of incidents of misconduct"
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(5, 205)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox14.Size = New System.Drawing.Size(578, 19)
        Me.TextBox14.TabIndex = 371
        Me.TextBox14.Text = "Number of disciplinary actions taken"
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(5, 224)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox13.Size = New System.Drawing.Size(578, 19)
        Me.TextBox13.TabIndex = 372
        Me.TextBox13.Text = "Number of disciplinary hearings"
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(5, 243)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox12.Size = New System.Drawing.Size(578, 19)
        Me.TextBox12.TabIndex = 373
        Me.TextBox12.Text = "Number of suspensions"
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(5, 262)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox11.Size = New System.Drawing.Size(578, 19)
        Me.TextBox11.TabIndex = 374
        Me.TextBox11.Text = "Number of expulsions recommended"
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(5, 281)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox10.Size = New System.Drawing.Size(578, 19)
        Me.TextBox10.TabIndex = 375
        Me.TextBox10.Text = "Number of expulsions confirmed"
        '
        'tbIncidentsNr
        '
        Me.tbIncidentsNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIncidentsNr.Location = New System.Drawing.Point(583, 186)
        Me.tbIncidentsNr.Margin = New System.Windows.Forms.Padding(2)
        Me.tbIncidentsNr.Name = "tbIncidentsNr"
        Me.tbIncidentsNr.ReadOnly = True
        Me.tbIncidentsNr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbIncidentsNr.Size = New System.Drawing.Size(130, 19)
        Me.tbIncidentsNr.TabIndex = 380
        Me.tbIncidentsNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbActionsNr
        '
        Me.tbActionsNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbActionsNr.Location = New System.Drawing.Point(583, 205)
        Me.tbActionsNr.Margin = New System.Windows.Forms.Padding(2)
        Me.tbActionsNr.Name = "tbActionsNr"
        Me.tbActionsNr.ReadOnly = True
        Me.tbActionsNr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbActionsNr.Size = New System.Drawing.Size(130, 19)
        Me.tbActionsNr.TabIndex = 381
        Me.tbActionsNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbHearingsNr
        '
        Me.tbHearingsNr.BackColor = System.Drawing.Color.Yellow
        Me.tbHearingsNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbHearingsNr.Location = New System.Drawing.Point(583, 224)
        Me.tbHearingsNr.Margin = New System.Windows.Forms.Padding(2)
        Me.tbHearingsNr.Name = "tbHearingsNr"
        Me.tbHearingsNr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbHearingsNr.Size = New System.Drawing.Size(130, 19)
        Me.tbHearingsNr.TabIndex = 382
        Me.tbHearingsNr.Text = "0"
        Me.tbHearingsNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbSuspensionsNr
        '
        Me.tbSuspensionsNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSuspensionsNr.Location = New System.Drawing.Point(583, 243)
        Me.tbSuspensionsNr.Margin = New System.Windows.Forms.Padding(2)
        Me.tbSuspensionsNr.Name = "tbSuspensionsNr"
        Me.tbSuspensionsNr.ReadOnly = True
        Me.tbSuspensionsNr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSuspensionsNr.Size = New System.Drawing.Size(130, 19)
        Me.tbSuspensionsNr.TabIndex = 383
        Me.tbSuspensionsNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbExpulsionsRecNr
        '
        Me.tbExpulsionsRecNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExpulsionsRecNr.Location = New System.Drawing.Point(583, 262)
        Me.tbExpulsionsRecNr.Margin = New System.Windows.Forms.Padding(2)
        Me.tbExpulsionsRecNr.Name = "tbExpulsionsRecNr"
        Me.tbExpulsionsRecNr.ReadOnly = True
        Me.tbExpulsionsRecNr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbExpulsionsRecNr.Size = New System.Drawing.Size(130, 19)
        Me.tbExpulsionsRecNr.TabIndex = 384
        Me.tbExpulsionsRecNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbExpulsionsConNr
        '
        Me.tbExpulsionsConNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExpulsionsConNr.Location = New System.Drawing.Point(583, 281)
        Me.tbExpulsionsConNr.Margin = New System.Windows.Forms.Padding(2)
        Me.tbExpulsionsConNr.Name = "tbExpulsionsConNr"
        Me.tbExpulsionsConNr.ReadOnly = True
        Me.tbExpulsionsConNr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbExpulsionsConNr.Size = New System.Drawing.Size(130, 19)
        Me.tbExpulsionsConNr.TabIndex = 385
        Me.tbExpulsionsConNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(5, 167)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox9.Size = New System.Drawing.Size(578, 19)
        Me.TextBox9.TabIndex = 390
        Me.TextBox9.Text = "Description"
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(583, 167)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox8.Size = New System.Drawing.Size(130, 19)
        Me.TextBox8.TabIndex = 391
        Me.TextBox8.Text = "Number"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(5, 148)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox7.Size = New System.Drawing.Size(730, 19)
        Me.TextBox7.TabIndex = 392
        Me.TextBox7.Text = "The figures come from SA-SAMS. Complete the number of disciplinary hearings."
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(5, 125)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(30, 23)
        Me.TextBox5.TabIndex = 393
        Me.TextBox5.Text = "3.2"
        '
        'tbDisciplineYear
        '
        Me.tbDisciplineYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDisciplineYear.Location = New System.Drawing.Point(33, 125)
        Me.tbDisciplineYear.Margin = New System.Windows.Forms.Padding(2)
        Me.tbDisciplineYear.Name = "tbDisciplineYear"
        Me.tbDisciplineYear.ReadOnly = True
        Me.tbDisciplineYear.Size = New System.Drawing.Size(702, 23)
        Me.tbDisciplineYear.TabIndex = 394
        Me.tbDisciplineYear.Text = "School Discipline"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(5, 22)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(730, 23)
        Me.TextBox4.TabIndex = 395
        Me.TextBox4.Text = "3.1 Learner Enrolment"
        '
        'dgLearners
        '
        Me.dgLearners.AllowUserToAddRows = False
        Me.dgLearners.AllowUserToDeleteRows = False
        Me.dgLearners.AllowUserToResizeRows = False
        Me.dgLearners.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgLearners.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgcTotal, Me.dgcGirls, Me.dgcBoys, Me.dgcOrphans, Me.dgNutrition, Me.dgcTransport, Me.dgcFeeExemptNr, Me.DataYear, Me.NatEmis})
        Me.dgLearners.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgLearners.Location = New System.Drawing.Point(5, 45)
        Me.dgLearners.Margin = New System.Windows.Forms.Padding(2)
        Me.dgLearners.Name = "dgLearners"
        Me.dgLearners.RowHeadersVisible = False
        Me.dgLearners.RowTemplate.Height = 24
        Me.dgLearners.Size = New System.Drawing.Size(730, 75)
        Me.dgLearners.TabIndex = 396
        '
        'dgcTotal
        '
        Me.dgcTotal.DataPropertyName = "TotalEnrolment"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.dgcTotal.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgcTotal.HeaderText = "Total enrolment"
        Me.dgcTotal.Name = "dgcTotal"
        Me.dgcTotal.ReadOnly = True
        Me.dgcTotal.Width = 100
        '
        'dgcGirls
        '
        Me.dgcGirls.DataPropertyName = "FEnrolment"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.dgcGirls.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgcGirls.HeaderText = "Girls"
        Me.dgcGirls.Name = "dgcGirls"
        Me.dgcGirls.ReadOnly = True
        Me.dgcGirls.Width = 90
        '
        'dgcBoys
        '
        Me.dgcBoys.DataPropertyName = "MEnrolment"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.dgcBoys.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgcBoys.HeaderText = "Boys"
        Me.dgcBoys.Name = "dgcBoys"
        Me.dgcBoys.ReadOnly = True
        Me.dgcBoys.Width = 90
        '
        'dgcOrphans
        '
        Me.dgcOrphans.DataPropertyName = "OEnrolment"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.dgcOrphans.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgcOrphans.HeaderText = "Orphans"
        Me.dgcOrphans.Name = "dgcOrphans"
        Me.dgcOrphans.ReadOnly = True
        Me.dgcOrphans.Width = 90
        '
        'dgNutrition
        '
        Me.dgNutrition.DataPropertyName = "NutrionalProgramNr"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.dgNutrition.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgNutrition.HeaderText = "Nutrition programme"
        Me.dgNutrition.Name = "dgNutrition"
        Me.dgNutrition.ReadOnly = True
        Me.dgNutrition.Width = 115
        '
        'dgcTransport
        '
        Me.dgcTransport.DataPropertyName = "TransportNr"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.dgcTransport.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgcTransport.HeaderText = "Scholar transport"
        Me.dgcTransport.Name = "dgcTransport"
        Me.dgcTransport.ReadOnly = True
        Me.dgcTransport.Width = 115
        '
        'dgcFeeExemptNr
        '
        Me.dgcFeeExemptNr.DataPropertyName = "FeeExemptNr"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Yellow
        Me.dgcFeeExemptNr.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgcFeeExemptNr.HeaderText = "Fee exemptions"
        Me.dgcFeeExemptNr.Name = "dgcFeeExemptNr"
        Me.dgcFeeExemptNr.ValueType = GetType(Integer)
        Me.dgcFeeExemptNr.Width = 115
        '
        'TextBox84
        '
        Me.TextBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox84.Location = New System.Drawing.Point(4, 46)
        Me.TextBox84.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.ReadOnly = True
        Me.TextBox84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox84.Size = New System.Drawing.Size(208, 19)
        Me.TextBox84.TabIndex = 83
        Me.TextBox84.Text = "Learning area"
        Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(211, 46)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox2.Size = New System.Drawing.Size(381, 19)
        Me.TextBox2.TabIndex = 84
        Me.TextBox2.Text = "Annual National Assessment"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(587, 46)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox3.Size = New System.Drawing.Size(51, 19)
        Me.TextBox3.TabIndex = 85
        Me.TextBox3.Text = "Grade 3"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox82
        '
        Me.TextBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox82.Location = New System.Drawing.Point(635, 46)
        Me.TextBox82.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.ReadOnly = True
        Me.TextBox82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox82.Size = New System.Drawing.Size(51, 19)
        Me.TextBox82.TabIndex = 86
        Me.TextBox82.Text = "Grade 6"
        Me.TextBox82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox83
        '
        Me.TextBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox83.Location = New System.Drawing.Point(683, 46)
        Me.TextBox83.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.ReadOnly = True
        Me.TextBox83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox83.Size = New System.Drawing.Size(51, 19)
        Me.TextBox83.TabIndex = 87
        Me.TextBox83.Text = "Grade 9"
        Me.TextBox83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb9NAvg
        '
        Me.tb9NAvg.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9NAvg.Location = New System.Drawing.Point(683, 65)
        Me.tb9NAvg.Margin = New System.Windows.Forms.Padding(2)
        Me.tb9NAvg.Name = "tb9NAvg"
        Me.tb9NAvg.ReadOnly = True
        Me.tb9NAvg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb9NAvg.Size = New System.Drawing.Size(51, 19)
        Me.tb9NAvg.TabIndex = 90
        Me.tb9NAvg.Tag = "min=0,max=100"
        Me.tb9NAvg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb6NAvg
        '
        Me.tb6NAvg.BackColor = System.Drawing.SystemColors.Control
        Me.tb6NAvg.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6NAvg.Location = New System.Drawing.Point(635, 65)
        Me.tb6NAvg.Margin = New System.Windows.Forms.Padding(2)
        Me.tb6NAvg.Name = "tb6NAvg"
        Me.tb6NAvg.ReadOnly = True
        Me.tb6NAvg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb6NAvg.Size = New System.Drawing.Size(51, 19)
        Me.tb6NAvg.TabIndex = 89
        Me.tb6NAvg.Tag = "min=0,max=100"
        Me.tb6NAvg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3NAvg
        '
        Me.tb3NAvg.BackColor = System.Drawing.SystemColors.Control
        Me.tb3NAvg.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3NAvg.Location = New System.Drawing.Point(587, 65)
        Me.tb3NAvg.Margin = New System.Windows.Forms.Padding(2)
        Me.tb3NAvg.Name = "tb3NAvg"
        Me.tb3NAvg.ReadOnly = True
        Me.tb3NAvg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb3NAvg.Size = New System.Drawing.Size(51, 19)
        Me.tb3NAvg.TabIndex = 88
        Me.tb3NAvg.Tag = "min=0,max=100"
        Me.tb3NAvg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tpGETFGood
        '
        Me.tpGETFGood.Controls.Add(Me.TextBox81)
        Me.tpGETFGood.Controls.Add(Me.TextBox80)
        Me.tpGETFGood.Controls.Add(Me.TextBox79)
        Me.tpGETFGood.Controls.Add(Me.dgFGood)
        Me.tpGETFGood.Location = New System.Drawing.Point(4, 22)
        Me.tpGETFGood.Margin = New System.Windows.Forms.Padding(2)
        Me.tpGETFGood.Name = "tpGETFGood"
        Me.tpGETFGood.Padding = New System.Windows.Forms.Padding(2)
        Me.tpGETFGood.Size = New System.Drawing.Size(740, 567)
        Me.tpGETFGood.TabIndex = 42
        Me.tpGETFGood.Text = "GETFGood"
        Me.tpGETFGood.UseVisualStyleBackColor = True
        '
        'TextBox81
        '
        Me.TextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox81.Location = New System.Drawing.Point(4, 12)
        Me.TextBox81.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.ReadOnly = True
        Me.TextBox81.Size = New System.Drawing.Size(732, 23)
        Me.TextBox81.TabIndex = 117
        Me.TextBox81.Text = "4.2 Foundation Phase"
        '
        'TextBox80
        '
        Me.TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.Location = New System.Drawing.Point(4, 32)
        Me.TextBox80.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.ReadOnly = True
        Me.TextBox80.Size = New System.Drawing.Size(30, 19)
        Me.TextBox80.TabIndex = 116
        Me.TextBox80.Text = "4.2.1"
        '
        'TextBox79
        '
        Me.TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox79.Location = New System.Drawing.Point(33, 32)
        Me.TextBox79.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.ReadOnly = True
        Me.TextBox79.Size = New System.Drawing.Size(704, 19)
        Me.TextBox79.TabIndex = 115
        Me.TextBox79.Text = "List all subjects where there is good performance (above provincial average) for" & _
            " the overall academic year."
        '
        'dgFGood
        '
        Me.dgFGood.AllowUserToAddRows = False
        Me.dgFGood.AllowUserToDeleteRows = False
        Me.dgFGood.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgFGood.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgFGood.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GradeID, Me.SubjectName, Me.Reason, Me.Column4})
        Me.dgFGood.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgFGood.Location = New System.Drawing.Point(4, 50)
        Me.dgFGood.Margin = New System.Windows.Forms.Padding(2)
        Me.dgFGood.Name = "dgFGood"
        Me.dgFGood.RowHeadersVisible = False
        Me.dgFGood.RowTemplate.Height = 24
        Me.dgFGood.Size = New System.Drawing.Size(731, 479)
        Me.dgFGood.TabIndex = 118
        '
        'GradeID
        '
        Me.GradeID.DataPropertyName = "GradeID"
        Me.GradeID.HeaderText = "Grade"
        Me.GradeID.Name = "GradeID"
        Me.GradeID.ReadOnly = True
        Me.GradeID.Width = 50
        '
        'SubjectName
        '
        Me.SubjectName.DataPropertyName = "SubjectName"
        Me.SubjectName.HeaderText = "Subjects"
        Me.SubjectName.Name = "SubjectName"
        Me.SubjectName.ReadOnly = True
        Me.SubjectName.Width = 180
        '
        'Reason
        '
        Me.Reason.DataPropertyName = "Reason"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Reason.DefaultCellStyle = DataGridViewCellStyle8
        Me.Reason.HeaderText = "Specify reasons for good performance ( e.g. differentiated enrichments programme" & _
            "s)"
        Me.Reason.Name = "Reason"
        Me.Reason.Width = 500
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "SubjectCode"
        Me.Column4.HeaderText = "Column1"
        Me.Column4.Name = "Column4"
        Me.Column4.Visible = False
        '
        'tpGETFPoor
        '
        Me.tpGETFPoor.Controls.Add(Me.dgFPoor)
        Me.tpGETFPoor.Controls.Add(Me.TextBox62)
        Me.tpGETFPoor.Controls.Add(Me.TextBox63)
        Me.tpGETFPoor.Location = New System.Drawing.Point(4, 22)
        Me.tpGETFPoor.Margin = New System.Windows.Forms.Padding(2)
        Me.tpGETFPoor.Name = "tpGETFPoor"
        Me.tpGETFPoor.Padding = New System.Windows.Forms.Padding(2)
        Me.tpGETFPoor.Size = New System.Drawing.Size(740, 567)
        Me.tpGETFPoor.TabIndex = 43
        Me.tpGETFPoor.Text = "GETFPoor"
        Me.tpGETFPoor.UseVisualStyleBackColor = True
        '
        'dgFPoor
        '
        Me.dgFPoor.AllowUserToAddRows = False
        Me.dgFPoor.AllowUserToDeleteRows = False
        Me.dgFPoor.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.dgFPoor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgFPoor.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgcHeader, Me.dgcS1, Me.dgcS2, Me.dgcS3, Me.avail, Me.Column1, Me.Column2})
        Me.dgFPoor.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgFPoor.Location = New System.Drawing.Point(6, 32)
        Me.dgFPoor.Margin = New System.Windows.Forms.Padding(2)
        Me.dgFPoor.Name = "dgFPoor"
        Me.dgFPoor.RowHeadersVisible = False
        Me.dgFPoor.RowTemplate.Height = 24
        Me.dgFPoor.Size = New System.Drawing.Size(731, 525)
        Me.dgFPoor.TabIndex = 116
        '
        'dgcHeader
        '
        Me.dgcHeader.DataPropertyName = "GradeID"
        Me.dgcHeader.HeaderText = "Gr"
        Me.dgcHeader.Name = "dgcHeader"
        Me.dgcHeader.ReadOnly = True
        Me.dgcHeader.Width = 25
        '
        'dgcS1
        '
        Me.dgcS1.DataPropertyName = "SubjectName"
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgcS1.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgcS1.HeaderText = "Subject"
        Me.dgcS1.Name = "dgcS1"
        Me.dgcS1.ReadOnly = True
        '
        'dgcS2
        '
        Me.dgcS2.DataPropertyName = "Challenges"
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgcS2.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgcS2.HeaderText = "Describe the challenges contributing towards poor performance.(Specify actual se" & _
            "ction of the work that is problematic)"
        Me.dgcS2.Name = "dgcS2"
        Me.dgcS2.Width = 150
        '
        'dgcS3
        '
        Me.dgcS3.DataPropertyName = "Reasons"
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgcS3.DefaultCellStyle = DataGridViewCellStyle11
        Me.dgcS3.HeaderText = "Provide valid reasons for poor performance"
        Me.dgcS3.Name = "dgcS3"
        Me.dgcS3.Width = 150
        '
        'avail
        '
        Me.avail.DataPropertyName = "Resources"
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.avail.DefaultCellStyle = DataGridViewCellStyle12
        Me.avail.HeaderText = "List available resources for all learners."
        Me.avail.Name = "avail"
        Me.avail.Width = 150
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "Utilization"
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column1.HeaderText = "Describe the extent of resource Utilization"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 150
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "SubjectCode"
        Me.Column2.HeaderText = "SubjectCode"
        Me.Column2.Name = "Column2"
        Me.Column2.Visible = False
        '
        'TextBox62
        '
        Me.TextBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.Location = New System.Drawing.Point(6, 15)
        Me.TextBox62.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.ReadOnly = True
        Me.TextBox62.Size = New System.Drawing.Size(30, 19)
        Me.TextBox62.TabIndex = 115
        Me.TextBox62.Text = "4.2.2"
        '
        'TextBox63
        '
        Me.TextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.Location = New System.Drawing.Point(34, 15)
        Me.TextBox63.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.ReadOnly = True
        Me.TextBox63.Size = New System.Drawing.Size(704, 19)
        Me.TextBox63.TabIndex = 114
        Me.TextBox63.Text = "List of Subjects where there is poor performance"
        '
        'tpFPAchievement
        '
        Me.tpFPAchievement.Controls.Add(Me.dgFAchievement)
        Me.tpFPAchievement.Controls.Add(Me.TextBox112)
        Me.tpFPAchievement.Controls.Add(Me.TextBox114)
        Me.tpFPAchievement.Controls.Add(Me.TextBox115)
        Me.tpFPAchievement.Location = New System.Drawing.Point(4, 22)
        Me.tpFPAchievement.Margin = New System.Windows.Forms.Padding(2)
        Me.tpFPAchievement.Name = "tpFPAchievement"
        Me.tpFPAchievement.Padding = New System.Windows.Forms.Padding(2)
        Me.tpFPAchievement.Size = New System.Drawing.Size(740, 567)
        Me.tpFPAchievement.TabIndex = 45
        Me.tpFPAchievement.Text = "FPAchievement"
        Me.tpFPAchievement.UseVisualStyleBackColor = True
        '
        'dgFAchievement
        '
        Me.dgFAchievement.AllowUserToAddRows = False
        Me.dgFAchievement.AllowUserToDeleteRows = False
        Me.dgFAchievement.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgFAchievement.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgFAchievement.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgcFSubject, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51})
        Me.dgFAchievement.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgFAchievement.Location = New System.Drawing.Point(5, 47)
        Me.dgFAchievement.Margin = New System.Windows.Forms.Padding(2)
        Me.dgFAchievement.Name = "dgFAchievement"
        Me.dgFAchievement.RowHeadersVisible = False
        Me.dgFAchievement.RowTemplate.Height = 24
        Me.dgFAchievement.Size = New System.Drawing.Size(731, 514)
        Me.dgFAchievement.TabIndex = 126
        '
        'dgcFSubject
        '
        Me.dgcFSubject.DataPropertyName = "SubjectName"
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgcFSubject.DefaultCellStyle = DataGridViewCellStyle14
        Me.dgcFSubject.HeaderText = "Subject"
        Me.dgcFSubject.Name = "dgcFSubject"
        Me.dgcFSubject.ReadOnly = True
        Me.dgcFSubject.Width = 180
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Target"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.Yellow
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn16.HeaderText = "Average target of School"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 66
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "c0_30"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn17.HeaderText = "Below 30%"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 50
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "c30_40"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn39.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn39.HeaderText = "30-40%"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Width = 52
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "C40_50"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn44.HeaderText = "40-50%"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Width = 52
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "C50_60"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn45.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn45.HeaderText = "50-60%"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Width = 52
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "c60_70"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn46.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn46.HeaderText = "60-70%"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        Me.DataGridViewTextBoxColumn46.Width = 52
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "c70_80"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn47.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn47.HeaderText = "70-80%"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.Width = 52
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "c80_90"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn48.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn48.HeaderText = "80-90%"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Width = 52
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "c90_100"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn49.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn49.HeaderText = "90-100%"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Width = 55
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "Performance"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn50.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn50.HeaderText = "Average Performance"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Width = 68
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "SubjectCode"
        Me.DataGridViewTextBoxColumn51.HeaderText = "SubjectCode"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Visible = False
        '
        'TextBox112
        '
        Me.TextBox112.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox112.Location = New System.Drawing.Point(5, 9)
        Me.TextBox112.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.ReadOnly = True
        Me.TextBox112.Size = New System.Drawing.Size(732, 23)
        Me.TextBox112.TabIndex = 125
        Me.TextBox112.Text = "Achievement per subject: Foundation Phase"
        '
        'TextBox114
        '
        Me.TextBox114.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox114.Location = New System.Drawing.Point(5, 29)
        Me.TextBox114.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.ReadOnly = True
        Me.TextBox114.Size = New System.Drawing.Size(30, 19)
        Me.TextBox114.TabIndex = 124
        Me.TextBox114.Text = "4.2.3"
        '
        'TextBox115
        '
        Me.TextBox115.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox115.Location = New System.Drawing.Point(34, 29)
        Me.TextBox115.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.ReadOnly = True
        Me.TextBox115.Size = New System.Drawing.Size(704, 19)
        Me.TextBox115.TabIndex = 123
        Me.TextBox115.Text = "(Based on Final Results please complete the number of learners who achieved with" & _
            "in the % ranges below )"
        '
        'tpGETIGood
        '
        Me.tpGETIGood.Controls.Add(Me.TextBox64)
        Me.tpGETIGood.Controls.Add(Me.TextBox65)
        Me.tpGETIGood.Controls.Add(Me.TextBox66)
        Me.tpGETIGood.Controls.Add(Me.dgIGood)
        Me.tpGETIGood.Location = New System.Drawing.Point(4, 22)
        Me.tpGETIGood.Margin = New System.Windows.Forms.Padding(2)
        Me.tpGETIGood.Name = "tpGETIGood"
        Me.tpGETIGood.Padding = New System.Windows.Forms.Padding(2)
        Me.tpGETIGood.Size = New System.Drawing.Size(740, 567)
        Me.tpGETIGood.TabIndex = 46
        Me.tpGETIGood.Text = "GETIGood"
        Me.tpGETIGood.UseVisualStyleBackColor = True
        '
        'TextBox64
        '
        Me.TextBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.Location = New System.Drawing.Point(4, 12)
        Me.TextBox64.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.Size = New System.Drawing.Size(732, 23)
        Me.TextBox64.TabIndex = 117
        Me.TextBox64.Text = "4.3 Intermediate Phase"
        '
        'TextBox65
        '
        Me.TextBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(4, 32)
        Me.TextBox65.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.ReadOnly = True
        Me.TextBox65.Size = New System.Drawing.Size(30, 19)
        Me.TextBox65.TabIndex = 116
        Me.TextBox65.Text = "4.3.1"
        '
        'TextBox66
        '
        Me.TextBox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.Location = New System.Drawing.Point(33, 32)
        Me.TextBox66.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.ReadOnly = True
        Me.TextBox66.Size = New System.Drawing.Size(704, 19)
        Me.TextBox66.TabIndex = 115
        Me.TextBox66.Text = "List all subjects where there is good performance (above provincial average) for" & _
            " the overall academic year."
        '
        'dgIGood
        '
        Me.dgIGood.AllowUserToAddRows = False
        Me.dgIGood.AllowUserToDeleteRows = False
        Me.dgIGood.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgIGood.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgIGood.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.dgIGood.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgIGood.Location = New System.Drawing.Point(4, 50)
        Me.dgIGood.Margin = New System.Windows.Forms.Padding(2)
        Me.dgIGood.Name = "dgIGood"
        Me.dgIGood.RowHeadersVisible = False
        Me.dgIGood.RowTemplate.Height = 24
        Me.dgIGood.Size = New System.Drawing.Size(731, 479)
        Me.dgIGood.TabIndex = 118
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "GradeID"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Grade"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SubjectName"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Subjects"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 180
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Reason"
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn12.HeaderText = "Specify reasons for good performance ( e.g. differentiated enrichments programme" & _
            "s)"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 500
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "SubjectCode"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'tpGETIPoor
        '
        Me.tpGETIPoor.Controls.Add(Me.dgIPoor)
        Me.tpGETIPoor.Controls.Add(Me.TextBox86)
        Me.tpGETIPoor.Controls.Add(Me.TextBox88)
        Me.tpGETIPoor.Location = New System.Drawing.Point(4, 22)
        Me.tpGETIPoor.Margin = New System.Windows.Forms.Padding(2)
        Me.tpGETIPoor.Name = "tpGETIPoor"
        Me.tpGETIPoor.Padding = New System.Windows.Forms.Padding(2)
        Me.tpGETIPoor.Size = New System.Drawing.Size(740, 567)
        Me.tpGETIPoor.TabIndex = 47
        Me.tpGETIPoor.Text = "GETIPoor"
        Me.tpGETIPoor.UseVisualStyleBackColor = True
        '
        'dgIPoor
        '
        Me.dgIPoor.AllowUserToAddRows = False
        Me.dgIPoor.AllowUserToDeleteRows = False
        Me.dgIPoor.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.dgIPoor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgIPoor.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31})
        Me.dgIPoor.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgIPoor.Location = New System.Drawing.Point(6, 32)
        Me.dgIPoor.Margin = New System.Windows.Forms.Padding(2)
        Me.dgIPoor.Name = "dgIPoor"
        Me.dgIPoor.RowHeadersVisible = False
        Me.dgIPoor.RowTemplate.Height = 24
        Me.dgIPoor.Size = New System.Drawing.Size(731, 525)
        Me.dgIPoor.TabIndex = 116
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "GradeID"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Gr"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 25
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "SubjectName"
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn26.HeaderText = "Subject"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Challenges"
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn27.HeaderText = "Describe the challenges contributing towards poor performance.(Specify actual se" & _
            "ction of the work that is problematic)"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 150
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Reasons"
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn28.HeaderText = "Provide valid reasons for poor performance"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 150
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Resources"
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn29.HeaderText = "List available resources for all learners."
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 150
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Utilization"
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn30.HeaderText = "Describe the extent of resource Utilization"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Width = 150
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "SubjectCode"
        Me.DataGridViewTextBoxColumn31.HeaderText = "SubjectCode"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'TextBox86
        '
        Me.TextBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox86.Location = New System.Drawing.Point(6, 15)
        Me.TextBox86.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.ReadOnly = True
        Me.TextBox86.Size = New System.Drawing.Size(30, 19)
        Me.TextBox86.TabIndex = 115
        Me.TextBox86.Text = "4.3.2"
        '
        'TextBox88
        '
        Me.TextBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox88.Location = New System.Drawing.Point(34, 15)
        Me.TextBox88.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.ReadOnly = True
        Me.TextBox88.Size = New System.Drawing.Size(704, 19)
        Me.TextBox88.TabIndex = 114
        Me.TextBox88.Text = "List of Subjects where there is poor performance"
        '
        'tpIAchievement
        '
        Me.tpIAchievement.Controls.Add(Me.dgIAchievement)
        Me.tpIAchievement.Controls.Add(Me.TextBox116)
        Me.tpIAchievement.Controls.Add(Me.TextBox117)
        Me.tpIAchievement.Controls.Add(Me.TextBox118)
        Me.tpIAchievement.Location = New System.Drawing.Point(4, 22)
        Me.tpIAchievement.Margin = New System.Windows.Forms.Padding(2)
        Me.tpIAchievement.Name = "tpIAchievement"
        Me.tpIAchievement.Padding = New System.Windows.Forms.Padding(2)
        Me.tpIAchievement.Size = New System.Drawing.Size(740, 567)
        Me.tpIAchievement.TabIndex = 51
        Me.tpIAchievement.Text = "IAchievement"
        Me.tpIAchievement.UseVisualStyleBackColor = True
        '
        'dgIAchievement
        '
        Me.dgIAchievement.AllowUserToAddRows = False
        Me.dgIAchievement.AllowUserToDeleteRows = False
        Me.dgIAchievement.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgIAchievement.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgIAchievement.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63})
        Me.dgIAchievement.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgIAchievement.Location = New System.Drawing.Point(5, 47)
        Me.dgIAchievement.Margin = New System.Windows.Forms.Padding(2)
        Me.dgIAchievement.Name = "dgIAchievement"
        Me.dgIAchievement.RowHeadersVisible = False
        Me.dgIAchievement.RowTemplate.Height = 24
        Me.dgIAchievement.Size = New System.Drawing.Size(731, 514)
        Me.dgIAchievement.TabIndex = 126
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "SubjectName"
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn52.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn52.HeaderText = "Subject"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        Me.DataGridViewTextBoxColumn52.Width = 180
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "Target"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.Yellow
        Me.DataGridViewTextBoxColumn53.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn53.HeaderText = "Average target of School"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.Width = 66
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "c0_30"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn54.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn54.HeaderText = "Below 30%"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        Me.DataGridViewTextBoxColumn54.Width = 50
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "c30_40"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn55.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridViewTextBoxColumn55.HeaderText = "30-40%"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        Me.DataGridViewTextBoxColumn55.Width = 52
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "C40_50"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn56.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridViewTextBoxColumn56.HeaderText = "40-50%"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Width = 52
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "C50_60"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn57.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewTextBoxColumn57.HeaderText = "50-60%"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        Me.DataGridViewTextBoxColumn57.Width = 52
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "c60_70"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn58.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewTextBoxColumn58.HeaderText = "60-70%"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.Width = 52
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "c70_80"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn59.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewTextBoxColumn59.HeaderText = "70-80%"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        Me.DataGridViewTextBoxColumn59.Width = 52
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "c80_90"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn60.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridViewTextBoxColumn60.HeaderText = "80-90%"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        Me.DataGridViewTextBoxColumn60.Width = 52
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "c90_100"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn61.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn61.HeaderText = "90-100%"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        Me.DataGridViewTextBoxColumn61.Width = 55
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "Performance"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn62.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewTextBoxColumn62.HeaderText = "Average Performance"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        Me.DataGridViewTextBoxColumn62.Width = 68
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "SubjectCode"
        Me.DataGridViewTextBoxColumn63.HeaderText = "SubjectCode"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.Visible = False
        '
        'TextBox116
        '
        Me.TextBox116.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox116.Location = New System.Drawing.Point(5, 9)
        Me.TextBox116.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.ReadOnly = True
        Me.TextBox116.Size = New System.Drawing.Size(732, 23)
        Me.TextBox116.TabIndex = 125
        Me.TextBox116.Text = "Achievement per subject: Intermediate Phase"
        '
        'TextBox117
        '
        Me.TextBox117.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox117.Location = New System.Drawing.Point(5, 29)
        Me.TextBox117.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.ReadOnly = True
        Me.TextBox117.Size = New System.Drawing.Size(30, 19)
        Me.TextBox117.TabIndex = 124
        Me.TextBox117.Text = "4.3.3"
        '
        'TextBox118
        '
        Me.TextBox118.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox118.Location = New System.Drawing.Point(34, 29)
        Me.TextBox118.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.ReadOnly = True
        Me.TextBox118.Size = New System.Drawing.Size(704, 19)
        Me.TextBox118.TabIndex = 123
        Me.TextBox118.Text = "(Based on Final Results please complete the number of learners who achieved with" & _
            "in the % ranges below )"
        '
        'tpGETSGood
        '
        Me.tpGETSGood.Controls.Add(Me.TextBox91)
        Me.tpGETSGood.Controls.Add(Me.TextBox92)
        Me.tpGETSGood.Controls.Add(Me.TextBox94)
        Me.tpGETSGood.Controls.Add(Me.dgSGood)
        Me.tpGETSGood.Location = New System.Drawing.Point(4, 22)
        Me.tpGETSGood.Margin = New System.Windows.Forms.Padding(2)
        Me.tpGETSGood.Name = "tpGETSGood"
        Me.tpGETSGood.Padding = New System.Windows.Forms.Padding(2)
        Me.tpGETSGood.Size = New System.Drawing.Size(740, 567)
        Me.tpGETSGood.TabIndex = 52
        Me.tpGETSGood.Text = "GETSGood"
        Me.tpGETSGood.UseVisualStyleBackColor = True
        '
        'TextBox91
        '
        Me.TextBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox91.Location = New System.Drawing.Point(5, 12)
        Me.TextBox91.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.ReadOnly = True
        Me.TextBox91.Size = New System.Drawing.Size(732, 23)
        Me.TextBox91.TabIndex = 114
        Me.TextBox91.Text = "4.4 Senior Phase"
        '
        'TextBox92
        '
        Me.TextBox92.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox92.Location = New System.Drawing.Point(5, 32)
        Me.TextBox92.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox92.Name = "TextBox92"
    End Sub

End Class
