Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.TextBox171.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox171.Location = New System.Drawing.Point(9, 66)
        Me.TextBox171.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox171.Multiline = True
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.ReadOnly = True
        Me.TextBox171.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox171.Size = New System.Drawing.Size(307, 34)
        Me.TextBox171.TabIndex = 108
        Me.TextBox171.Text = "How many chairs, tables and or Desks are broken?"
        Me.tbBrknTables.BackColor = System.Drawing.Color.Yellow
        Me.tbBrknTables.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbBrknTables.Location = New System.Drawing.Point(447, 80)
        Me.tbBrknTables.Margin = New System.Windows.Forms.Padding(2)
        Me.tbBrknTables.Name = "tbBrknTables"
        Me.tbBrknTables.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbBrknTables.Size = New System.Drawing.Size(135, 19)
        Me.tbBrknTables.TabIndex = 72
        Me.tbBrknTables.Text = "0"
        Me.tbBrknTables.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tbBrknChairs.BackColor = System.Drawing.Color.Yellow
        Me.tbBrknChairs.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbBrknChairs.Location = New System.Drawing.Point(315, 80)
        Me.tbBrknChairs.Margin = New System.Windows.Forms.Padding(2)
        Me.tbBrknChairs.Name = "tbBrknChairs"
        Me.tbBrknChairs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbBrknChairs.Size = New System.Drawing.Size(135, 19)
        Me.tbBrknChairs.TabIndex = 71
        Me.tbBrknChairs.Text = "0"
        Me.tbBrknChairs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox174.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox174.Location = New System.Drawing.Point(315, 66)
        Me.TextBox174.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.ReadOnly = True
        Me.TextBox174.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox174.Size = New System.Drawing.Size(135, 19)
        Me.TextBox174.TabIndex = 105
        Me.TextBox174.Text = "Chairs"
        Me.TextBox174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox170.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox170.Location = New System.Drawing.Point(9, 48)
        Me.TextBox170.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.ReadOnly = True
        Me.TextBox170.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox170.Size = New System.Drawing.Size(308, 19)
        Me.TextBox170.TabIndex = 102
        Me.TextBox170.Text = "Does each learner have a chair and table/desk"
        Me.TextBox168.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox168.Location = New System.Drawing.Point(9, 27)
        Me.TextBox168.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.ReadOnly = True
        Me.TextBox168.Size = New System.Drawing.Size(727, 23)
        Me.TextBox168.TabIndex = 21
        Me.TextBox168.Text = "5.2 Furniture"
        Me.GroupBox8.BackColor = System.Drawing.Color.Yellow
        Me.GroupBox8.Controls.Add(Me.rbChairNo)
        Me.GroupBox8.Controls.Add(Me.rbChairYes)
        Me.GroupBox8.Location = New System.Drawing.Point(315, 43)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(2, 0, 2, 2)
        Me.GroupBox8.Size = New System.Drawing.Size(134, 30)
        Me.GroupBox8.TabIndex = 70
        Me.GroupBox8.TabStop = False
        Me.rbChairNo.AutoSize = True
        Me.rbChairNo.BackColor = System.Drawing.Color.Yellow
        Me.rbChairNo.Location = New System.Drawing.Point(70, 7)
        Me.rbChairNo.Margin = New System.Windows.Forms.Padding(2)
        Me.rbChairNo.Name = "rbChairNo"
        Me.rbChairNo.Size = New System.Drawing.Size(39, 17)
        Me.rbChairNo.TabIndex = 3
        Me.rbChairNo.TabStop = True
        Me.rbChairNo.Text = "No"
        Me.rbChairNo.UseVisualStyleBackColor = False
        Me.rbChairYes.AutoSize = True
        Me.rbChairYes.Location = New System.Drawing.Point(4, 7)
        Me.rbChairYes.Margin = New System.Windows.Forms.Padding(2)
        Me.rbChairYes.Name = "rbChairYes"
        Me.rbChairYes.Size = New System.Drawing.Size(43, 17)
        Me.rbChairYes.TabIndex = 2
        Me.rbChairYes.TabStop = True
        Me.rbChairYes.Text = "Yes"
        Me.rbChairYes.UseVisualStyleBackColor = True
        Me.GroupBox9.BackColor = System.Drawing.Color.Yellow
        Me.GroupBox9.Controls.Add(Me.rbRepairNo)
        Me.GroupBox9.Controls.Add(Me.rbRepairYes)
        Me.GroupBox9.Location = New System.Drawing.Point(315, 93)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(2, 0, 2, 2)
        Me.GroupBox9.Size = New System.Drawing.Size(134, 30)
        Me.GroupBox9.TabIndex = 74
        Me.GroupBox9.TabStop = False
        Me.rbRepairNo.AutoSize = True
        Me.rbRepairNo.BackColor = System.Drawing.Color.Yellow
        Me.rbRepairNo.Location = New System.Drawing.Point(70, 7)
        Me.rbRepairNo.Margin = New System.Windows.Forms.Padding(2)
        Me.rbRepairNo.Name = "rbRepairNo"
        Me.rbRepairNo.Size = New System.Drawing.Size(39, 17)
        Me.rbRepairNo.TabIndex = 3
        Me.rbRepairNo.TabStop = True
        Me.rbRepairNo.Text = "No"
        Me.rbRepairNo.UseVisualStyleBackColor = False
        Me.rbRepairYes.AutoSize = True
        Me.rbRepairYes.Location = New System.Drawing.Point(4, 7)
        Me.rbRepairYes.Margin = New System.Windows.Forms.Padding(2)
        Me.rbRepairYes.Name = "rbRepairYes"
        Me.rbRepairYes.Size = New System.Drawing.Size(43, 17)
        Me.rbRepairYes.TabIndex = 2
        Me.rbRepairYes.TabStop = True
        Me.rbRepairYes.Text = "Yes"
        Me.rbRepairYes.UseVisualStyleBackColor = True
        Me.TextBox176.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox176.Location = New System.Drawing.Point(447, 66)
        Me.TextBox176.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.ReadOnly = True
        Me.TextBox176.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox176.Size = New System.Drawing.Size(135, 19)
        Me.TextBox176.TabIndex = 109
        Me.TextBox176.Text = "Tables"
        Me.TextBox176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox175.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox175.Location = New System.Drawing.Point(447, 115)
        Me.TextBox175.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.ReadOnly = True
        Me.TextBox175.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox175.Size = New System.Drawing.Size(135, 19)
        Me.TextBox175.TabIndex = 118
        Me.TextBox175.Text = "Tables"
        Me.TextBox175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ErrP1.ContainerControl = Me
        Me.PrintD.UseEXDialog = True
        Me.AcceptButton = Me.bNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(922, 649)
        Me.Controls.Add(Me.bClose)
        Me.Controls.Add(Me.lProgressYear)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lFilename)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.bPrevious)
        Me.Controls.Add(Me.bNext)
        Me.Controls.Add(Me.bSave)
        Me.Controls.Add(Me.TcMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AAPR Survey"
        Me.TcMain.ResumeLayout(False)
        Me.tpGeneral.ResumeLayout(False)
        Me.tpGeneral.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.gbFees.ResumeLayout(False)
        Me.gbFees.PerformLayout()
        Me.gbLocation.ResumeLayout(False)
        Me.gbLocation.PerformLayout()
        Me.gbSection.ResumeLayout(False)
        Me.gbSection.PerformLayout()
        Me.tbForeword.ResumeLayout(False)
        Me.tbForeword.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.tpLearnerInfo.ResumeLayout(False)
        Me.tpLearnerInfo.PerformLayout()
        Me.gbHomework.ResumeLayout(False)
        Me.gbHomework.PerformLayout()
        Me.gbAGM.ResumeLayout(False)
        Me.gbAGM.PerformLayout()
        Me.gbSIM.ResumeLayout(False)
        Me.gbSIM.PerformLayout()
        Me.gbPI.ResumeLayout(False)
        Me.gbPI.PerformLayout()
        Me.gbCI.ResumeLayout(False)
        Me.gbCI.PerformLayout()
        Me.gbEP.ResumeLayout(False)
        Me.gbEP.PerformLayout()
        Me.gbMR.ResumeLayout(False)
        Me.gbMR.PerformLayout()
        CType(Me.dgLearners, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbStaffInfo.ResumeLayout(False)
        Me.tbStaffInfo.PerformLayout()
        CType(Me.dgvExtraCurricula, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpSubjectQualifications.ResumeLayout(False)
        Me.tpSubjectQualifications.PerformLayout()
        CType(Me.dgNotQualified, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpDevelopment_Attendance.ResumeLayout(False)
        Me.tpDevelopment_Attendance.PerformLayout()
        CType(Me.dgQualifications, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgCourses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbAttendances.ResumeLayout(False)
        Me.tbAttendances.PerformLayout()
        CType(Me.dgLAttendance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpPerformance.ResumeLayout(False)
        Me.tpPerformance.PerformLayout()
        Me.tpGETFGood.ResumeLayout(False)
        Me.tpGETFGood.PerformLayout()
        CType(Me.dgFGood, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpGETFPoor.ResumeLayout(False)
        Me.tpGETFPoor.PerformLayout()
        CType(Me.dgFPoor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpFPAchievement.ResumeLayout(False)
        Me.tpFPAchievement.PerformLayout()
        CType(Me.dgFAchievement, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpGETIGood.ResumeLayout(False)
        Me.tpGETIGood.PerformLayout()
        CType(Me.dgIGood, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpGETIPoor.ResumeLayout(False)
        Me.tpGETIPoor.PerformLayout()
        CType(Me.dgIPoor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpIAchievement.ResumeLayout(False)
        Me.tpIAchievement.PerformLayout()
        CType(Me.dgIAchievement, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpGETSGood.ResumeLayout(False)
        Me.tpGETSGood.PerformLayout()
        CType(Me.dgSGood, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpGETSPoor.ResumeLayout(False)
        Me.tpGETSPoor.PerformLayout()
        CType(Me.dgSPoor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpSAchievement.ResumeLayout(False)
        Me.tpSAchievement.PerformLayout()
        CType(Me.dgSAchievement, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpFETGood.ResumeLayout(False)
        Me.tpFETGood.PerformLayout()
        CType(Me.dgFETGood, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpFETPoor.ResumeLayout(False)
        Me.tpFETPoor.PerformLayout()
        CType(Me.dgFETPoor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpFETAchievement.ResumeLayout(False)
        Me.tpFETAchievement.PerformLayout()
        CType(Me.dgFETAchievement, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpNSCAchievement.ResumeLayout(False)
        Me.tpNSCAchievement.PerformLayout()
        Me.tpLTSM.ResumeLayout(False)
        Me.tpLTSM.PerformLayout()
        CType(Me.dgTBshortages, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbLearnerTB.ResumeLayout(False)
        Me.gbLearnerTB.PerformLayout()
        Me.gbRetrievalpolicy.ResumeLayout(False)
        Me.gbRetrievalpolicy.PerformLayout()
        Me.gbRetrievalSystem.ResumeLayout(False)
        Me.gbRetrievalSystem.PerformLayout()
        Me.tpFurniture_ICT.ResumeLayout(False)
        Me.tpFurniture_ICT.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.ErrP1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
