Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'tb3PAveS
        '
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
        Me.tpLTSM.UseVisualStyleBackColor = True
        '
        'TextBox78
        '
        Me.TextBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox78.Location = New System.Drawing.Point(525, 42)
        Me.TextBox78.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox78.Multiline = True
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.ReadOnly = True
        Me.TextBox78.Size = New System.Drawing.Size(214, 72)
        Me.TextBox78.TabIndex = 123
        '
        'TextBox73
        '
        Me.TextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(5, 22)
        Me.TextBox73.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.ReadOnly = True
        Me.TextBox73.Size = New System.Drawing.Size(734, 23)
        Me.TextBox73.TabIndex = 104
        Me.TextBox73.Text = "5.1 Learner Training & Support Material"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 1)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 20)
        Me.Label3.TabIndex = 103
        Me.Label3.Text = "5. Resources"
        '
        'dgTBshortages
        '
        Me.dgTBshortages.AllowUserToAddRows = False
        Me.dgTBshortages.AllowUserToDeleteRows = False
        Me.dgTBshortages.AllowUserToResizeRows = False
        Me.dgTBshortages.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgTBshortages.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgcTBGrade, Me.dgcTBSubject, Me.dgcTBNumber, Me.dgcSubjectCode})
        Me.dgTBshortages.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgTBshortages.Location = New System.Drawing.Point(5, 145)
        Me.dgTBshortages.Margin = New System.Windows.Forms.Padding(2)
        Me.dgTBshortages.Name = "dgTBshortages"
        Me.dgTBshortages.RowHeadersVisible = False
        Me.dgTBshortages.RowTemplate.Height = 24
        Me.dgTBshortages.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgTBshortages.Size = New System.Drawing.Size(734, 420)
        Me.dgTBshortages.TabIndex = 64
        '
        'dgcTBGrade
        '
        Me.dgcTBGrade.DataPropertyName = "Grade"
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Menu
        Me.dgcTBGrade.DefaultCellStyle = DataGridViewCellStyle11
        Me.dgcTBGrade.HeaderText = "Grade"
        Me.dgcTBGrade.Name = "dgcTBGrade"
        Me.dgcTBGrade.ReadOnly = True
        Me.dgcTBGrade.Width = 70
        '
        'dgcTBSubject
        '
        Me.dgcTBSubject.DataPropertyName = "SubjectName"
        Me.dgcTBSubject.HeaderText = "Subject"
        Me.dgcTBSubject.Name = "dgcTBSubject"
        Me.dgcTBSubject.ReadOnly = True
        Me.dgcTBSubject.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgcTBSubject.Width = 565
        '
        'dgcTBNumber
        '
        Me.dgcTBNumber.DataPropertyName = "nrBooks"
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle12.NullValue = "0"
        Me.dgcTBNumber.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgcTBNumber.HeaderText = "Number of books"
        Me.dgcTBNumber.Name = "dgcTBNumber"
        Me.dgcTBNumber.Width = 87
        '
        'dgcSubjectCode
        '
        Me.dgcSubjectCode.DataPropertyName = "SubjectCode"
        Me.dgcSubjectCode.HeaderText = "SubjectCode"
        Me.dgcSubjectCode.Name = "dgcSubjectCode"
        Me.dgcSubjectCode.Visible = False
        '
        'TextBox159
        '
        Me.TextBox159.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox159.Location = New System.Drawing.Point(5, 128)
        Me.TextBox159.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.ReadOnly = True
        Me.TextBox159.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox159.Size = New System.Drawing.Size(734, 19)
        Me.TextBox159.TabIndex = 102
        Me.TextBox159.Text = "Textbook shortages: Provide a list per grade and subject"
        '
        'gbLearnerTB
        '
        Me.gbLearnerTB.BackColor = System.Drawing.Color.Yellow
        Me.gbLearnerTB.Controls.Add(Me.rbNoTB)
        Me.gbLearnerTB.Controls.Add(Me.rbYesTB)
        Me.gbLearnerTB.Location = New System.Drawing.Point(395, 33)
        Me.gbLearnerTB.Margin = New System.Windows.Forms.Padding(2)
        Me.gbLearnerTB.Name = "gbLearnerTB"
        Me.gbLearnerTB.Padding = New System.Windows.Forms.Padding(2, 0, 2, 2)
        Me.gbLearnerTB.Size = New System.Drawing.Size(130, 28)
        Me.gbLearnerTB.TabIndex = 60
        Me.gbLearnerTB.TabStop = False
        '
        'rbNoTB
        '
        Me.rbNoTB.AutoSize = True
        Me.rbNoTB.BackColor = System.Drawing.Color.Yellow
        Me.rbNoTB.Location = New System.Drawing.Point(77, 9)
        Me.rbNoTB.Margin = New System.Windows.Forms.Padding(2)
        Me.rbNoTB.Name = "rbNoTB"
        Me.rbNoTB.Size = New System.Drawing.Size(39, 17)
        Me.rbNoTB.TabIndex = 3
        Me.rbNoTB.TabStop = True
        Me.rbNoTB.Text = "No"
        Me.rbNoTB.UseVisualStyleBackColor = False
        '
        'rbYesTB
        '
        Me.rbYesTB.AutoSize = True
        Me.rbYesTB.Location = New System.Drawing.Point(17, 9)
        Me.rbYesTB.Margin = New System.Windows.Forms.Padding(2)
        Me.rbYesTB.Name = "rbYesTB"
        Me.rbYesTB.Size = New System.Drawing.Size(43, 17)
        Me.rbYesTB.TabIndex = 2
        Me.rbYesTB.TabStop = True
        Me.rbYesTB.Text = "Yes"
        Me.rbYesTB.UseVisualStyleBackColor = True
        '
        'tbLTSMRetrieved
        '
        Me.tbLTSMRetrieved.BackColor = System.Drawing.Color.Yellow
        Me.tbLTSMRetrieved.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLTSMRetrieved.Location = New System.Drawing.Point(394, 96)
        Me.tbLTSMRetrieved.Margin = New System.Windows.Forms.Padding(2)
        Me.tbLTSMRetrieved.Name = "tbLTSMRetrieved"
        Me.tbLTSMRetrieved.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbLTSMRetrieved.Size = New System.Drawing.Size(132, 19)
        Me.tbLTSMRetrieved.TabIndex = 63
        Me.tbLTSMRetrieved.Tag = "min=0,max=100"
        Me.tbLTSMRetrieved.Text = "0"
        Me.tbLTSMRetrieved.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox167
        '
        Me.TextBox167.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox167.Location = New System.Drawing.Point(5, 96)
        Me.TextBox167.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.ReadOnly = True
        Me.TextBox167.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox167.Size = New System.Drawing.Size(391, 19)
        Me.TextBox167.TabIndex = 27
        Me.TextBox167.Text = "What % of textbooks were retrieved this year?"
        '
        'TextBox166
        '
        Me.TextBox166.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox166.Location = New System.Drawing.Point(5, 78)
        Me.TextBox166.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.ReadOnly = True
        Me.TextBox166.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox166.Size = New System.Drawing.Size(391, 19)
        Me.TextBox166.TabIndex = 26
        Me.TextBox166.Text = "Does the school have a textbook retrieval system?"
        '
        'TextBox161
        '
        Me.TextBox161.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox161.Location = New System.Drawing.Point(5, 60)
        Me.TextBox161.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.ReadOnly = True
        Me.TextBox161.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox161.Size = New System.Drawing.Size(391, 19)
        Me.TextBox161.TabIndex = 25
        Me.TextBox161.Text = "Does the school have a textbook retrieval policy?"
        '
        'TextBox160
        '
        Me.TextBox160.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox160.Location = New System.Drawing.Point(5, 43)
        Me.TextBox160.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.ReadOnly = True
        Me.TextBox160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox160.Size = New System.Drawing.Size(391, 19)
        Me.TextBox160.TabIndex = 23
        Me.TextBox160.Text = "Does each learner have a textbook for every subject?"
        '
        'gbRetrievalpolicy
        '
        Me.gbRetrievalpolicy.BackColor = System.Drawing.Color.Yellow
        Me.gbRetrievalpolicy.Controls.Add(Me.rbNoPolicy)
        Me.gbRetrievalpolicy.Controls.Add(Me.rbYesPolicy)
        Me.gbRetrievalpolicy.Location = New System.Drawing.Point(395, 53)
        Me.gbRetrievalpolicy.Margin = New System.Windows.Forms.Padding(2)
        Me.gbRetrievalpolicy.Name = "gbRetrievalpolicy"
        Me.gbRetrievalpolicy.Padding = New System.Windows.Forms.Padding(2, 0, 2, 2)
        Me.gbRetrievalpolicy.Size = New System.Drawing.Size(130, 27)
        Me.gbRetrievalpolicy.TabIndex = 61
        Me.gbRetrievalpolicy.TabStop = False
        '
        'rbNoPolicy
        '
        Me.rbNoPolicy.AutoSize = True
        Me.rbNoPolicy.BackColor = System.Drawing.Color.Yellow
        Me.rbNoPolicy.Location = New System.Drawing.Point(77, 8)
        Me.rbNoPolicy.Margin = New System.Windows.Forms.Padding(2)
        Me.rbNoPolicy.Name = "rbNoPolicy"
        Me.rbNoPolicy.Size = New System.Drawing.Size(39, 17)
        Me.rbNoPolicy.TabIndex = 3
        Me.rbNoPolicy.TabStop = True
        Me.rbNoPolicy.Text = "No"
        Me.rbNoPolicy.UseVisualStyleBackColor = False
        '
        'rbYesPolicy
        '
        Me.rbYesPolicy.AutoSize = True
        Me.rbYesPolicy.Location = New System.Drawing.Point(18, 8)
        Me.rbYesPolicy.Margin = New System.Windows.Forms.Padding(2)
        Me.rbYesPolicy.Name = "rbYesPolicy"
        Me.rbYesPolicy.Size = New System.Drawing.Size(43, 17)
        Me.rbYesPolicy.TabIndex = 2
        Me.rbYesPolicy.TabStop = True
        Me.rbYesPolicy.Text = "Yes"
        Me.rbYesPolicy.UseVisualStyleBackColor = True
        '
        'gbRetrievalSystem
        '
        Me.gbRetrievalSystem.BackColor = System.Drawing.Color.Yellow
        Me.gbRetrievalSystem.Controls.Add(Me.rbNoSystem)
        Me.gbRetrievalSystem.Controls.Add(Me.rbYesSystem)
        Me.gbRetrievalSystem.Location = New System.Drawing.Point(395, 72)
        Me.gbRetrievalSystem.Margin = New System.Windows.Forms.Padding(2)
        Me.gbRetrievalSystem.Name = "gbRetrievalSystem"
        Me.gbRetrievalSystem.Padding = New System.Windows.Forms.Padding(2, 0, 2, 2)
        Me.gbRetrievalSystem.Size = New System.Drawing.Size(130, 28)
        Me.gbRetrievalSystem.TabIndex = 62
        Me.gbRetrievalSystem.TabStop = False
        '
        'rbNoSystem
        '
        Me.rbNoSystem.AutoSize = True
        Me.rbNoSystem.BackColor = System.Drawing.Color.Yellow
        Me.rbNoSystem.Location = New System.Drawing.Point(77, 7)
        Me.rbNoSystem.Margin = New System.Windows.Forms.Padding(2)
        Me.rbNoSystem.Name = "rbNoSystem"
        Me.rbNoSystem.Size = New System.Drawing.Size(39, 17)
        Me.rbNoSystem.TabIndex = 3
        Me.rbNoSystem.TabStop = True
        Me.rbNoSystem.Text = "No"
        Me.rbNoSystem.UseVisualStyleBackColor = False
        '
        'rbYesSystem
        '
        Me.rbYesSystem.AutoSize = True
        Me.rbYesSystem.Location = New System.Drawing.Point(18, 7)
        Me.rbYesSystem.Margin = New System.Windows.Forms.Padding(2)
        Me.rbYesSystem.Name = "rbYesSystem"
        Me.rbYesSystem.Size = New System.Drawing.Size(43, 17)
        Me.rbYesSystem.TabIndex = 2
        Me.rbYesSystem.TabStop = True
        Me.rbYesSystem.Text = "Yes"
        Me.rbYesSystem.UseVisualStyleBackColor = True
        '
        'tpFurniture_ICT
        '
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox36)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox50)
        Me.tpFurniture_ICT.Controls.Add(Me.GroupBox10)
        Me.tpFurniture_ICT.Controls.Add(Me.GroupBox7)
        Me.tpFurniture_ICT.Controls.Add(Me.GroupBox6)
        Me.tpFurniture_ICT.Controls.Add(Me.GroupBox5)
        Me.tpFurniture_ICT.Controls.Add(Me.GroupBox4)
        Me.tpFurniture_ICT.Controls.Add(Me.GroupBox3)
        Me.tpFurniture_ICT.Controls.Add(Me.GroupBox2)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox48)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox77)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox76)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox75)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox70)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox43)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox38)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox23)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox18)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox6)
        Me.tpFurniture_ICT.Controls.Add(Me.tbShortDesks)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox173)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox178)
        Me.tpFurniture_ICT.Controls.Add(Me.tbShortTables)
        Me.tpFurniture_ICT.Controls.Add(Me.tbShortChairs)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox181)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox182)
        Me.tpFurniture_ICT.Controls.Add(Me.tbBrknDesks)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox177)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox171)
        Me.tpFurniture_ICT.Controls.Add(Me.tbBrknTables)
        Me.tpFurniture_ICT.Controls.Add(Me.tbBrknChairs)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox174)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox170)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox168)
        Me.tpFurniture_ICT.Controls.Add(Me.GroupBox8)
        Me.tpFurniture_ICT.Controls.Add(Me.GroupBox9)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox176)
        Me.tpFurniture_ICT.Controls.Add(Me.TextBox175)
        Me.tpFurniture_ICT.Location = New System.Drawing.Point(4, 22)
        Me.tpFurniture_ICT.Margin = New System.Windows.Forms.Padding(2)
        Me.tpFurniture_ICT.Name = "tpFurniture_ICT"
        Me.tpFurniture_ICT.Padding = New System.Windows.Forms.Padding(2)
        Me.tpFurniture_ICT.Size = New System.Drawing.Size(740, 567)
        Me.tpFurniture_ICT.TabIndex = 14
        Me.tpFurniture_ICT.Text = "Furniture_ICT"
        Me.tpFurniture_ICT.UseVisualStyleBackColor = True
        '
        'TextBox36
        '
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(680, 197)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox36.Multiline = True
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(56, 127)
        Me.TextBox36.TabIndex = 136
        '
        'TextBox50
        '
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(9, 176)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(727, 23)
        Me.TextBox50.TabIndex = 135
        Me.TextBox50.Text = "5.3 ICT"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Yellow
        Me.GroupBox10.Controls.Add(Me.radSupportN)
        Me.GroupBox10.Controls.Add(Me.radSupportY)
        Me.GroupBox10.Location = New System.Drawing.Point(535, 190)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(2, 0, 2, 2)
        Me.GroupBox10.Size = New System.Drawing.Size(147, 27)
        Me.GroupBox10.TabIndex = 76
        Me.GroupBox10.TabStop = False
        '
        'radSupportN
        '
        Me.radSupportN.AutoSize = True
        Me.radSupportN.BackColor = System.Drawing.Color.Yellow
        Me.radSupportN.Location = New System.Drawing.Point(82, 7)
        Me.radSupportN.Margin = New System.Windows.Forms.Padding(2)
        Me.radSupportN.Name = "radSupportN"
        Me.radSupportN.Size = New System.Drawing.Size(39, 17)
        Me.radSupportN.TabIndex = 3
        Me.radSupportN.TabStop = True
        Me.radSupportN.Text = "No"
        Me.radSupportN.UseVisualStyleBackColor = False
        '
        'radSupportY
        '
        Me.radSupportY.AutoSize = True
        Me.radSupportY.Location = New System.Drawing.Point(23, 7)
        Me.radSupportY.Margin = New System.Windows.Forms.Padding(2)
        Me.radSupportY.Name = "radSupportY"
        Me.radSupportY.Size = New System.Drawing.Size(43, 17)
        Me.radSupportY.TabIndex = 2
        Me.radSupportY.TabStop = True
        Me.radSupportY.Text = "Yes"
        Me.radSupportY.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Yellow
        Me.GroupBox7.Controls.Add(Me.radLaboratoryN)
        Me.GroupBox7.Controls.Add(Me.radLaboratoryY)
        Me.GroupBox7.Location = New System.Drawing.Point(535, 208)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(2, 0, 2, 2)
        Me.GroupBox7.Size = New System.Drawing.Size(147, 27)
        Me.GroupBox7.TabIndex = 76
        Me.GroupBox7.TabStop = False
        '
        'radLaboratoryN
        '
        Me.radLaboratoryN.AutoSize = True
        Me.radLaboratoryN.BackColor = System.Drawing.Color.Yellow
        Me.radLaboratoryN.Location = New System.Drawing.Point(82, 7)
        Me.radLaboratoryN.Margin = New System.Windows.Forms.Padding(2)
        Me.radLaboratoryN.Name = "radLaboratoryN"
        Me.radLaboratoryN.Size = New System.Drawing.Size(39, 17)
        Me.radLaboratoryN.TabIndex = 3
        Me.radLaboratoryN.TabStop = True
        Me.radLaboratoryN.Text = "No"
        Me.radLaboratoryN.UseVisualStyleBackColor = False
        '
        'radLaboratoryY
        '
        Me.radLaboratoryY.AutoSize = True
        Me.radLaboratoryY.Location = New System.Drawing.Point(23, 7)
        Me.radLaboratoryY.Margin = New System.Windows.Forms.Padding(2)
        Me.radLaboratoryY.Name = "radLaboratoryY"
        Me.radLaboratoryY.Size = New System.Drawing.Size(43, 17)
        Me.radLaboratoryY.TabIndex = 2
        Me.radLaboratoryY.TabStop = True
        Me.radLaboratoryY.Text = "Yes"
        Me.radLaboratoryY.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Yellow
        Me.GroupBox6.Controls.Add(Me.radClassN)
        Me.GroupBox6.Controls.Add(Me.radClassY)
        Me.GroupBox6.Location = New System.Drawing.Point(535, 226)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2, 0, 2, 2)
        Me.GroupBox6.Size = New System.Drawing.Size(147, 27)
        Me.GroupBox6.TabIndex = 76
        Me.GroupBox6.TabStop = False
        '
        'radClassN
        '
        Me.radClassN.AutoSize = True
        Me.radClassN.BackColor = System.Drawing.Color.Yellow
        Me.radClassN.Location = New System.Drawing.Point(82, 7)
        Me.radClassN.Margin = New System.Windows.Forms.Padding(2)
        Me.radClassN.Name = "radClassN"
        Me.radClassN.Size = New System.Drawing.Size(39, 17)
        Me.radClassN.TabIndex = 3
        Me.radClassN.TabStop = True
        Me.radClassN.Text = "No"
        Me.radClassN.UseVisualStyleBackColor = False
        '
        'radClassY
        '
        Me.radClassY.AutoSize = True
        Me.radClassY.Location = New System.Drawing.Point(23, 7)
        Me.radClassY.Margin = New System.Windows.Forms.Padding(2)
        Me.radClassY.Name = "radClassY"
        Me.radClassY.Size = New System.Drawing.Size(43, 17)
        Me.radClassY.TabIndex = 2
        Me.radClassY.TabStop = True
        Me.radClassY.Text = "Yes"
        Me.radClassY.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Yellow
        Me.GroupBox5.Controls.Add(Me.radLibraryN)
        Me.GroupBox5.Controls.Add(Me.radLibraryY)
        Me.GroupBox5.Location = New System.Drawing.Point(535, 244)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2, 0, 2, 2)
        Me.GroupBox5.Size = New System.Drawing.Size(147, 27)
        Me.GroupBox5.TabIndex = 76
        Me.GroupBox5.TabStop = False
        '
        'radLibraryN
        '
        Me.radLibraryN.AutoSize = True
        Me.radLibraryN.BackColor = System.Drawing.Color.Yellow
        Me.radLibraryN.Location = New System.Drawing.Point(82, 7)
        Me.radLibraryN.Margin = New System.Windows.Forms.Padding(2)
        Me.radLibraryN.Name = "radLibraryN"
        Me.radLibraryN.Size = New System.Drawing.Size(39, 17)
        Me.radLibraryN.TabIndex = 3
        Me.radLibraryN.TabStop = True
        Me.radLibraryN.Text = "No"
        Me.radLibraryN.UseVisualStyleBackColor = False
        '
        'radLibraryY
        '
        Me.radLibraryY.AutoSize = True
        Me.radLibraryY.Location = New System.Drawing.Point(23, 7)
        Me.radLibraryY.Margin = New System.Windows.Forms.Padding(2)
        Me.radLibraryY.Name = "radLibraryY"
        Me.radLibraryY.Size = New System.Drawing.Size(43, 17)
        Me.radLibraryY.TabIndex = 2
        Me.radLibraryY.TabStop = True
        Me.radLibraryY.Text = "Yes"
        Me.radLibraryY.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Yellow
        Me.GroupBox4.Controls.Add(Me.radPersonnelN)
        Me.GroupBox4.Controls.Add(Me.radPersonnelY)
        Me.GroupBox4.Location = New System.Drawing.Point(535, 262)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2, 0, 2, 2)
        Me.GroupBox4.Size = New System.Drawing.Size(147, 27)
        Me.GroupBox4.TabIndex = 134
        Me.GroupBox4.TabStop = False
        '
        'radPersonnelN
        '
        Me.radPersonnelN.AutoSize = True
        Me.radPersonnelN.BackColor = System.Drawing.Color.Yellow
        Me.radPersonnelN.Location = New System.Drawing.Point(82, 7)
        Me.radPersonnelN.Margin = New System.Windows.Forms.Padding(2)
        Me.radPersonnelN.Name = "radPersonnelN"
        Me.radPersonnelN.Size = New System.Drawing.Size(39, 17)
        Me.radPersonnelN.TabIndex = 3
        Me.radPersonnelN.TabStop = True
        Me.radPersonnelN.Text = "No"
        Me.radPersonnelN.UseVisualStyleBackColor = False
        '
        'radPersonnelY
        '
        Me.radPersonnelY.AutoSize = True
        Me.radPersonnelY.Location = New System.Drawing.Point(23, 7)
        Me.radPersonnelY.Margin = New System.Windows.Forms.Padding(2)
        Me.radPersonnelY.Name = "radPersonnelY"
        Me.radPersonnelY.Size = New System.Drawing.Size(43, 17)
        Me.radPersonnelY.TabIndex = 2
        Me.radPersonnelY.TabStop = True
        Me.radPersonnelY.Text = "Yes"
        Me.radPersonnelY.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Yellow
        Me.GroupBox3.Controls.Add(Me.radManagementN)
        Me.GroupBox3.Controls.Add(Me.radManagementY)
        Me.GroupBox3.Location = New System.Drawing.Point(535, 280)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2, 0, 2, 2)
        Me.GroupBox3.Size = New System.Drawing.Size(147, 27)
        Me.GroupBox3.TabIndex = 76
        Me.GroupBox3.TabStop = False
        '
        'radManagementN
        '
        Me.radManagementN.AutoSize = True
        Me.radManagementN.BackColor = System.Drawing.Color.Yellow
        Me.radManagementN.Location = New System.Drawing.Point(82, 7)
        Me.radManagementN.Margin = New System.Windows.Forms.Padding(2)
        Me.radManagementN.Name = "radManagementN"
        Me.radManagementN.Size = New System.Drawing.Size(39, 17)
        Me.radManagementN.TabIndex = 3
        Me.radManagementN.TabStop = True
        Me.radManagementN.Text = "No"
        Me.radManagementN.UseVisualStyleBackColor = False
        '
        'radManagementY
        '
        Me.radManagementY.AutoSize = True
        Me.radManagementY.Location = New System.Drawing.Point(23, 7)
        Me.radManagementY.Margin = New System.Windows.Forms.Padding(2)
        Me.radManagementY.Name = "radManagementY"
        Me.radManagementY.Size = New System.Drawing.Size(43, 17)
        Me.radManagementY.TabIndex = 2
        Me.radManagementY.TabStop = True
        Me.radManagementY.Text = "Yes"
        Me.radManagementY.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Yellow
        Me.GroupBox2.Controls.Add(Me.radTeacherN)
        Me.GroupBox2.Controls.Add(Me.radTeacherY)
        Me.GroupBox2.Location = New System.Drawing.Point(535, 298)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 0, 2, 2)
        Me.GroupBox2.Size = New System.Drawing.Size(147, 27)
        Me.GroupBox2.TabIndex = 75
        Me.GroupBox2.TabStop = False
        '
        'radTeacherN
        '
        Me.radTeacherN.AutoSize = True
        Me.radTeacherN.BackColor = System.Drawing.Color.Yellow
        Me.radTeacherN.Location = New System.Drawing.Point(82, 7)
        Me.radTeacherN.Margin = New System.Windows.Forms.Padding(2)
        Me.radTeacherN.Name = "radTeacherN"
        Me.radTeacherN.Size = New System.Drawing.Size(39, 17)
        Me.radTeacherN.TabIndex = 3
        Me.radTeacherN.TabStop = True
        Me.radTeacherN.Text = "No"
        Me.radTeacherN.UseVisualStyleBackColor = False
        '
        'radTeacherY
        '
        Me.radTeacherY.AutoSize = True
        Me.radTeacherY.Location = New System.Drawing.Point(23, 7)
        Me.radTeacherY.Margin = New System.Windows.Forms.Padding(2)
        Me.radTeacherY.Name = "radTeacherY"
        Me.radTeacherY.Size = New System.Drawing.Size(43, 17)
        Me.radTeacherY.TabIndex = 2
        Me.radTeacherY.TabStop = True
        Me.radTeacherY.Text = "Yes"
        Me.radTeacherY.UseVisualStyleBackColor = True
        '
        'TextBox48
        '
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(9, 306)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox48.Size = New System.Drawing.Size(527, 19)
        Me.TextBox48.TabIndex = 133
        Me.TextBox48.Text = "Does your school have a computer for teacher use?"
        '
        'TextBox77
        '
        Me.TextBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox77.Location = New System.Drawing.Point(9, 216)
        Me.TextBox77.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.ReadOnly = True
        Me.TextBox77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox77.Size = New System.Drawing.Size(527, 19)
        Me.TextBox77.TabIndex = 132
        Me.TextBox77.Text = "Does your school have Computer Applications Technology (CAT) and Information Tech" &
    "nology (IT) laboratories?"
        '
        'TextBox76
        '
        Me.TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox76.Location = New System.Drawing.Point(9, 234)
        Me.TextBox76.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.ReadOnly = True
        Me.TextBox76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox76.Size = New System.Drawing.Size(527, 19)
        Me.TextBox76.TabIndex = 131
        Me.TextBox76.Text = "Does your school have computers in the classrooms?"
        '
        'TextBox75
        '
        Me.TextBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox75.Location = New System.Drawing.Point(9, 252)
        Me.TextBox75.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.ReadOnly = True
        Me.TextBox75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox75.Size = New System.Drawing.Size(527, 19)
        Me.TextBox75.TabIndex = 130
        Me.TextBox75.Text = "Does your school have computers in the libraries?"
        '
        'TextBox70
        '
        Me.TextBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.Location = New System.Drawing.Point(9, 288)
        Me.TextBox70.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.ReadOnly = True
        Me.TextBox70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox70.Size = New System.Drawing.Size(527, 19)
        Me.TextBox70.TabIndex = 128
        Me.TextBox70.Text = "Does your school have a computer for management?"
        '
        'TextBox43
        '
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(9, 270)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox43.Size = New System.Drawing.Size(527, 19)
        Me.TextBox43.TabIndex = 125
        Me.TextBox43.Text = "Does your school have a computer for office personnel?"
        '
        'TextBox38
        '
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(9, 197)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox38.Size = New System.Drawing.Size(527, 19)
        Me.TextBox38.TabIndex = 124
        Me.TextBox38.Text = "Does the school have Information and Communication Technologies that are used to " &
    "support learning and teaching?"
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(711, 47)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox23.Multiline = True
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(25, 102)
        Me.TextBox23.TabIndex = 122
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(447, 98)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox18.Size = New System.Drawing.Size(266, 19)
        Me.TextBox18.TabIndex = 121
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(447, 48)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox6.Size = New System.Drawing.Size(266, 19)
        Me.TextBox6.TabIndex = 120
        '
        'tbShortDesks
        '
        Me.tbShortDesks.BackColor = System.Drawing.Color.Yellow
        Me.tbShortDesks.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbShortDesks.Location = New System.Drawing.Point(578, 131)
        Me.tbShortDesks.Margin = New System.Windows.Forms.Padding(2)
        Me.tbShortDesks.Name = "tbShortDesks"
        Me.tbShortDesks.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShortDesks.Size = New System.Drawing.Size(135, 19)
        Me.tbShortDesks.TabIndex = 77
        Me.tbShortDesks.Text = "0"
        Me.tbShortDesks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox173
        '
        Me.TextBox173.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox173.Location = New System.Drawing.Point(578, 115)
        Me.TextBox173.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.ReadOnly = True
        Me.TextBox173.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox173.Size = New System.Drawing.Size(135, 19)
        Me.TextBox173.TabIndex = 119
        Me.TextBox173.Text = "Desks"
        Me.TextBox173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox178
        '
        Me.TextBox178.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox178.Location = New System.Drawing.Point(9, 115)
        Me.TextBox178.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox178.Multiline = True
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.ReadOnly = True
        Me.TextBox178.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox178.Size = New System.Drawing.Size(307, 34)
        Me.TextBox178.TabIndex = 117
        Me.TextBox178.Text = "Indicate shortages if any."
        '
        'tbShortTables
        '
        Me.tbShortTables.BackColor = System.Drawing.Color.Yellow
        Me.tbShortTables.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbShortTables.Location = New System.Drawing.Point(447, 131)
        Me.tbShortTables.Margin = New System.Windows.Forms.Padding(2)
        Me.tbShortTables.Name = "tbShortTables"
        Me.tbShortTables.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShortTables.Size = New System.Drawing.Size(135, 19)
        Me.tbShortTables.TabIndex = 76
        Me.tbShortTables.Text = "0"
        Me.tbShortTables.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbShortChairs
        '
        Me.tbShortChairs.BackColor = System.Drawing.Color.Yellow
        Me.tbShortChairs.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbShortChairs.Location = New System.Drawing.Point(315, 131)
        Me.tbShortChairs.Margin = New System.Windows.Forms.Padding(2)
        Me.tbShortChairs.Name = "tbShortChairs"
        Me.tbShortChairs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShortChairs.Size = New System.Drawing.Size(135, 19)
        Me.tbShortChairs.TabIndex = 75
        Me.tbShortChairs.Text = "0"
        Me.tbShortChairs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox181
        '
        Me.TextBox181.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox181.Location = New System.Drawing.Point(315, 115)
        Me.TextBox181.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.ReadOnly = True
        Me.TextBox181.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox181.Size = New System.Drawing.Size(135, 19)
        Me.TextBox181.TabIndex = 114
        Me.TextBox181.Text = "Chairs"
        Me.TextBox181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox182
        '
        Me.TextBox182.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox182.Location = New System.Drawing.Point(9, 98)
        Me.TextBox182.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.ReadOnly = True
        Me.TextBox182.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox182.Size = New System.Drawing.Size(308, 19)
        Me.TextBox182.TabIndex = 112
        Me.TextBox182.Text = "Does the school have a system of repairing broken furniture"
        '
        'tbBrknDesks
        '
        Me.tbBrknDesks.BackColor = System.Drawing.Color.Yellow
        Me.tbBrknDesks.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbBrknDesks.Location = New System.Drawing.Point(578, 80)
        Me.tbBrknDesks.Margin = New System.Windows.Forms.Padding(2)
        Me.tbBrknDesks.Name = "tbBrknDesks"
        Me.tbBrknDesks.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbBrknDesks.Size = New System.Drawing.Size(135, 19)
        Me.tbBrknDesks.TabIndex = 73
        Me.tbBrknDesks.Text = "0"
        Me.tbBrknDesks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox177
        '
        Me.TextBox177.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox177.Location = New System.Drawing.Point(578, 66)
        Me.TextBox177.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.ReadOnly = True
        Me.TextBox177.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox177.Size = New System.Drawing.Size(135, 19)
        Me.TextBox177.TabIndex = 110
        Me.TextBox177.Text = "Desks"
        Me.TextBox177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
