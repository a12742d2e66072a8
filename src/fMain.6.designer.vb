Partial Class fMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMain))
        '
        'TextBox277
        '
        Me.TextBox277.Location = New System.Drawing.Point(0, 0)
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New System.Drawing.Size(100, 20)
        Me.TextBox277.TabIndex = 0
        '
        'TextBox278
        '
        Me.TextBox278.Location = New System.Drawing.Point(0, 0)
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.Size = New System.Drawing.Size(100, 20)
        Me.TextBox278.TabIndex = 0
        '
        'gpbCPaUoR2_3_a
        '
        Me.gpbCPaUoR2_3_a.Location = New System.Drawing.Point(0, 0)
        Me.gpbCPaUoR2_3_a.Name = "gpbCPaUoR2_3_a"
        Me.gpbCPaUoR2_3_a.Size = New System.Drawing.Size(200, 100)
        Me.gpbCPaUoR2_3_a.TabIndex = 0
        Me.gpbCPaUoR2_3_a.TabStop = False
        '
        'radCPaUoR2_3_a_No
        '
        Me.radCPaUoR2_3_a_No.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR2_3_a_No.Name = "radCPaUoR2_3_a_No"
        Me.radCPaUoR2_3_a_No.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR2_3_a_No.TabIndex = 0
        '
        'radCPaUoR2_3_a_Yes
        '
        Me.radCPaUoR2_3_a_Yes.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR2_3_a_Yes.Name = "radCPaUoR2_3_a_Yes"
        Me.radCPaUoR2_3_a_Yes.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR2_3_a_Yes.TabIndex = 0
        '
        'gpbCPaUoR2_3_b_i
        '
        Me.gpbCPaUoR2_3_b_i.Location = New System.Drawing.Point(0, 0)
        Me.gpbCPaUoR2_3_b_i.Name = "gpbCPaUoR2_3_b_i"
        Me.gpbCPaUoR2_3_b_i.Size = New System.Drawing.Size(200, 100)
        Me.gpbCPaUoR2_3_b_i.TabIndex = 0
        Me.gpbCPaUoR2_3_b_i.TabStop = False
        '
        'radCPaUoR2_3_b_i_No
        '
        Me.radCPaUoR2_3_b_i_No.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR2_3_b_i_No.Name = "radCPaUoR2_3_b_i_No"
        Me.radCPaUoR2_3_b_i_No.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR2_3_b_i_No.TabIndex = 0
        '
        'radCPaUoR2_3_b_i_Yes
        '
        Me.radCPaUoR2_3_b_i_Yes.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR2_3_b_i_Yes.Name = "radCPaUoR2_3_b_i_Yes"
        Me.radCPaUoR2_3_b_i_Yes.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR2_3_b_i_Yes.TabIndex = 0
        '
        'gpbCPaUoR2_3_b_ii
        '
        Me.gpbCPaUoR2_3_b_ii.Location = New System.Drawing.Point(0, 0)
        Me.gpbCPaUoR2_3_b_ii.Name = "gpbCPaUoR2_3_b_ii"
        Me.gpbCPaUoR2_3_b_ii.Size = New System.Drawing.Size(200, 100)
        Me.gpbCPaUoR2_3_b_ii.TabIndex = 0
        Me.gpbCPaUoR2_3_b_ii.TabStop = False
        '
        'radCPaUoR2_3_b_ii_No
        '
        Me.radCPaUoR2_3_b_ii_No.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR2_3_b_ii_No.Name = "radCPaUoR2_3_b_ii_No"
        Me.radCPaUoR2_3_b_ii_No.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR2_3_b_ii_No.TabIndex = 0
        '
        'radCPaUoR2_3_b_ii_Yes
        '
        Me.radCPaUoR2_3_b_ii_Yes.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR2_3_b_ii_Yes.Name = "radCPaUoR2_3_b_ii_Yes"
        Me.radCPaUoR2_3_b_ii_Yes.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR2_3_b_ii_Yes.TabIndex = 0
        '
        'gpbCPaUoR2_3_b_iii
        '
        Me.gpbCPaUoR2_3_b_iii.Location = New System.Drawing.Point(0, 0)
        Me.gpbCPaUoR2_3_b_iii.Name = "gpbCPaUoR2_3_b_iii"
        Me.gpbCPaUoR2_3_b_iii.Size = New System.Drawing.Size(200, 100)
        Me.gpbCPaUoR2_3_b_iii.TabIndex = 0
        Me.gpbCPaUoR2_3_b_iii.TabStop = False
        '
        'radCPaUoR2_3_b_iii_No
        '
        Me.radCPaUoR2_3_b_iii_No.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR2_3_b_iii_No.Name = "radCPaUoR2_3_b_iii_No"
        Me.radCPaUoR2_3_b_iii_No.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR2_3_b_iii_No.TabIndex = 0
        '
        'radCPaUoR2_3_b_iii_Yes
        '
        Me.radCPaUoR2_3_b_iii_Yes.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR2_3_b_iii_Yes.Name = "radCPaUoR2_3_b_iii_Yes"
        Me.radCPaUoR2_3_b_iii_Yes.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR2_3_b_iii_Yes.TabIndex = 0
        '
        'TextBox304
        '
        Me.TextBox304.Location = New System.Drawing.Point(0, 0)
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New System.Drawing.Size(100, 20)
        Me.TextBox304.TabIndex = 0
        '
        'TextBox305
        '
        Me.TextBox305.Location = New System.Drawing.Point(0, 0)
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New System.Drawing.Size(100, 20)
        Me.TextBox305.TabIndex = 0
        '
        'TextBox306
        '
        Me.TextBox306.Location = New System.Drawing.Point(0, 0)
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New System.Drawing.Size(100, 20)
        Me.TextBox306.TabIndex = 0
        '
        'gpbCPaUoR3_4_e
        '
        Me.gpbCPaUoR3_4_e.Location = New System.Drawing.Point(0, 0)
        Me.gpbCPaUoR3_4_e.Name = "gpbCPaUoR3_4_e"
        Me.gpbCPaUoR3_4_e.Size = New System.Drawing.Size(200, 100)
        Me.gpbCPaUoR3_4_e.TabIndex = 0
        Me.gpbCPaUoR3_4_e.TabStop = False
        '
        'radCPaUoR3_4_e_No
        '
        Me.radCPaUoR3_4_e_No.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR3_4_e_No.Name = "radCPaUoR3_4_e_No"
        Me.radCPaUoR3_4_e_No.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR3_4_e_No.TabIndex = 0
        '
        'radCPaUoR3_4_e_Yes
        '
        Me.radCPaUoR3_4_e_Yes.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR3_4_e_Yes.Name = "radCPaUoR3_4_e_Yes"
        Me.radCPaUoR3_4_e_Yes.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR3_4_e_Yes.TabIndex = 0
        '
        'gpbCPaUoR3_4_f
        '
        Me.gpbCPaUoR3_4_f.Location = New System.Drawing.Point(0, 0)
        Me.gpbCPaUoR3_4_f.Name = "gpbCPaUoR3_4_f"
        Me.gpbCPaUoR3_4_f.Size = New System.Drawing.Size(200, 100)
        Me.gpbCPaUoR3_4_f.TabIndex = 0
        Me.gpbCPaUoR3_4_f.TabStop = False
        '
        'radCPaUoR3_4_f_No
        '
        Me.radCPaUoR3_4_f_No.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR3_4_f_No.Name = "radCPaUoR3_4_f_No"
        Me.radCPaUoR3_4_f_No.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR3_4_f_No.TabIndex = 0
        '
        'radCPaUoR3_4_f_Yes
        '
        Me.radCPaUoR3_4_f_Yes.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR3_4_f_Yes.Name = "radCPaUoR3_4_f_Yes"
        Me.radCPaUoR3_4_f_Yes.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR3_4_f_Yes.TabIndex = 0
        '
        'gpbCPaUoR3_4_g
        '
        Me.gpbCPaUoR3_4_g.Location = New System.Drawing.Point(0, 0)
        Me.gpbCPaUoR3_4_g.Name = "gpbCPaUoR3_4_g"
        Me.gpbCPaUoR3_4_g.Size = New System.Drawing.Size(200, 100)
        Me.gpbCPaUoR3_4_g.TabIndex = 0
        Me.gpbCPaUoR3_4_g.TabStop = False
        '
        'radCPaUoR3_4_g_No
        '
        Me.radCPaUoR3_4_g_No.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR3_4_g_No.Name = "radCPaUoR3_4_g_No"
        Me.radCPaUoR3_4_g_No.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR3_4_g_No.TabIndex = 0
        '
        'radCPaUoR3_4_g_Yes
        '
        Me.radCPaUoR3_4_g_Yes.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR3_4_g_Yes.Name = "radCPaUoR3_4_g_Yes"
        Me.radCPaUoR3_4_g_Yes.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR3_4_g_Yes.TabIndex = 0
        '
        'TextBox293
        '
        Me.TextBox293.Location = New System.Drawing.Point(0, 0)
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New System.Drawing.Size(100, 20)
        Me.TextBox293.TabIndex = 0
        '
        'txtCPaUoR3_4_d_ii
        '
        Me.txtCPaUoR3_4_d_ii.Location = New System.Drawing.Point(0, 0)
        Me.txtCPaUoR3_4_d_ii.Name = "txtCPaUoR3_4_d_ii"
        Me.txtCPaUoR3_4_d_ii.Size = New System.Drawing.Size(100, 20)
        Me.txtCPaUoR3_4_d_ii.TabIndex = 0
        '
        'TextBox295
        '
        Me.TextBox295.Location = New System.Drawing.Point(0, 0)
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.Size = New System.Drawing.Size(100, 20)
        Me.TextBox295.TabIndex = 0
        '
        'gpbCPaUoR3_4_c
        '
        Me.gpbCPaUoR3_4_c.Location = New System.Drawing.Point(0, 0)
        Me.gpbCPaUoR3_4_c.Name = "gpbCPaUoR3_4_c"
        Me.gpbCPaUoR3_4_c.Size = New System.Drawing.Size(200, 100)
        Me.gpbCPaUoR3_4_c.TabIndex = 0
        Me.gpbCPaUoR3_4_c.TabStop = False
        '
        'radCPaUoR3_4_c_No
        '
        Me.radCPaUoR3_4_c_No.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR3_4_c_No.Name = "radCPaUoR3_4_c_No"
        Me.radCPaUoR3_4_c_No.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR3_4_c_No.TabIndex = 0
        '
        'radCPaUoR3_4_c_Yes
        '
        Me.radCPaUoR3_4_c_Yes.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR3_4_c_Yes.Name = "radCPaUoR3_4_c_Yes"
        Me.radCPaUoR3_4_c_Yes.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR3_4_c_Yes.TabIndex = 0
        '
        'TextBox296
        '
        Me.TextBox296.Location = New System.Drawing.Point(0, 0)
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.Size = New System.Drawing.Size(100, 20)
        Me.TextBox296.TabIndex = 0
        '
        'gpbCPaUoR3_4_d
        '
        Me.gpbCPaUoR3_4_d.Location = New System.Drawing.Point(0, 0)
        Me.gpbCPaUoR3_4_d.Name = "gpbCPaUoR3_4_d"
        Me.gpbCPaUoR3_4_d.Size = New System.Drawing.Size(200, 100)
        Me.gpbCPaUoR3_4_d.TabIndex = 0
        Me.gpbCPaUoR3_4_d.TabStop = False
        '
        'radCPaUoR3_4_d_i_No
        '
        Me.radCPaUoR3_4_d_i_No.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR3_4_d_i_No.Name = "radCPaUoR3_4_d_i_No"
        Me.radCPaUoR3_4_d_i_No.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR3_4_d_i_No.TabIndex = 0
        '
        'radCPaUoR3_4_d_i_Yes
        '
        Me.radCPaUoR3_4_d_i_Yes.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR3_4_d_i_Yes.Name = "radCPaUoR3_4_d_i_Yes"
        Me.radCPaUoR3_4_d_i_Yes.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR3_4_d_i_Yes.TabIndex = 0
        '
        'TextBox297
        '
        Me.TextBox297.Location = New System.Drawing.Point(0, 0)
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.Size = New System.Drawing.Size(100, 20)
        Me.TextBox297.TabIndex = 0
        '
        'txtCPaUoR3_4_b
        '
        Me.txtCPaUoR3_4_b.Location = New System.Drawing.Point(0, 0)
        Me.txtCPaUoR3_4_b.Name = "txtCPaUoR3_4_b"
        Me.txtCPaUoR3_4_b.Size = New System.Drawing.Size(100, 20)
        Me.txtCPaUoR3_4_b.TabIndex = 0
        '
        'TextBox299
        '
        Me.TextBox299.Location = New System.Drawing.Point(0, 0)
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Size = New System.Drawing.Size(100, 20)
        Me.TextBox299.TabIndex = 0
        '
        'TextBox300
        '
        Me.TextBox300.Location = New System.Drawing.Point(0, 0)
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New System.Drawing.Size(100, 20)
        Me.TextBox300.TabIndex = 0
        '
        'TextBox301
        '
        Me.TextBox301.Location = New System.Drawing.Point(0, 0)
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New System.Drawing.Size(100, 20)
        Me.TextBox301.TabIndex = 0
        '
        'TextBox302
        '
        Me.TextBox302.Location = New System.Drawing.Point(0, 0)
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New System.Drawing.Size(100, 20)
        Me.TextBox302.TabIndex = 0
        '
        'gpbCPaUoR3_4_a
        '
        Me.gpbCPaUoR3_4_a.Location = New System.Drawing.Point(0, 0)
        Me.gpbCPaUoR3_4_a.Name = "gpbCPaUoR3_4_a"
        Me.gpbCPaUoR3_4_a.Size = New System.Drawing.Size(200, 100)
        Me.gpbCPaUoR3_4_a.TabIndex = 0
        Me.gpbCPaUoR3_4_a.TabStop = False
        '
        'radCPaUoR3_4_a_No
        '
        Me.radCPaUoR3_4_a_No.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR3_4_a_No.Name = "radCPaUoR3_4_a_No"
        Me.radCPaUoR3_4_a_No.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR3_4_a_No.TabIndex = 0
        '
        'radCPaUoR3_4_a_Yes
        '
        Me.radCPaUoR3_4_a_Yes.Location = New System.Drawing.Point(0, 0)
        Me.radCPaUoR3_4_a_Yes.Name = "radCPaUoR3_4_a_Yes"
        Me.radCPaUoR3_4_a_Yes.Size = New System.Drawing.Size(104, 24)
        Me.radCPaUoR3_4_a_Yes.TabIndex = 0
        '
        'TextBox303
        '
        Me.TextBox303.Location = New System.Drawing.Point(0, 0)
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New System.Drawing.Size(100, 20)
        Me.TextBox303.TabIndex = 0
        '
        'TextBox292
        '
        Me.TextBox292.Location = New System.Drawing.Point(0, 0)
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.Size = New System.Drawing.Size(100, 20)
        Me.TextBox292.TabIndex = 0
        '
        'bSave
        '
        Me.bSave.Location = New System.Drawing.Point(764, 73)
        Me.bSave.Margin = New System.Windows.Forms.Padding(2)
        Me.bSave.Name = "bSave"
        Me.bSave.Size = New System.Drawing.Size(88, 24)
        Me.bSave.TabIndex = 1
        Me.bSave.Text = "Save"
        Me.bSave.UseVisualStyleBackColor = True
        '
        'bNext
        '
        Me.bNext.Location = New System.Drawing.Point(764, 115)
        Me.bNext.Margin = New System.Windows.Forms.Padding(2)
        Me.bNext.Name = "bNext"
        Me.bNext.Size = New System.Drawing.Size(88, 24)
        Me.bNext.TabIndex = 2
        Me.bNext.Text = "Next Page"
        Me.bNext.UseVisualStyleBackColor = True
        '
        'bPrevious
        '
        Me.bPrevious.Enabled = False
        Me.bPrevious.Location = New System.Drawing.Point(764, 156)
        Me.bPrevious.Margin = New System.Windows.Forms.Padding(2)
        Me.bPrevious.Name = "bPrevious"
        Me.bPrevious.Size = New System.Drawing.Size(88, 24)
        Me.bPrevious.TabIndex = 3
        Me.bPrevious.Text = "Previous Page"
        Me.bPrevious.UseVisualStyleBackColor = True
        '
        'bClose
        '
        Me.bClose.Location = New System.Drawing.Point(772, 572)
        Me.bClose.Margin = New System.Windows.Forms.Padding(2)
        Me.bClose.Name = "bClose"
        Me.bClose.Size = New System.Drawing.Size(88, 24)
        Me.bClose.TabIndex = 4
        Me.bClose.Text = "Close"
        Me.bClose.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.Control
        Me.Label27.Location = New System.Drawing.Point(8, 3)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(772, 25)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "                                                                                                                                                       ."
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.DataGridView2.Location = New System.Drawing.Point(2, 73)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowTemplate.Height = 24
        Me.DataGridView2.Size = New System.Drawing.Size(980, 590)
        Me.DataGridView2.TabIndex = 18
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Grade"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 50
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Subjects"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 180
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn9.HeaderText = "Specify reasons for good performance ( e.g. differentiated enrichments programmes" & _
            ")"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 700
        '
        'TextBox140
        '
        Me.TextBox140.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox140.Location = New System.Drawing.Point(226, 48)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.ReadOnly = True
        Me.TextBox140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox140.Size = New System.Drawing.Size(757, 19)
        Me.TextBox140.TabIndex = 17
        Me.TextBox140.Text = "Specify reason for good performance. (e.g. differentiated enrichments programmes)" & _
            ""
        '
        'TextBox141
        '
        Me.TextBox141.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox141.Location = New System.Drawing.Point(47, 48)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.ReadOnly = True
        Me.TextBox141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox141.Size = New System.Drawing.Size(180, 19)
        Me.TextBox141.TabIndex = 16
        Me.TextBox141.Text = "Subjects"
        '
        'TextBox142
        '
        Me.TextBox142.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox142.Location = New System.Drawing.Point(-1, 48)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.ReadOnly = True
        Me.TextBox142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox142.Size = New System.Drawing.Size(49, 19)
        Me.TextBox142.TabIndex = 15
        Me.TextBox142.Text = "Grade"
        '
        'TextBox143
        '
        Me.TextBox143.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox143.Location = New System.Drawing.Point(47, 26)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.ReadOnly = True
        Me.TextBox143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox143.Size = New System.Drawing.Size(936, 19)
        Me.TextBox143.TabIndex = 14
        Me.TextBox143.Text = "List all subjects where there is good performance (above provincial average) for " & _
            "the overall academic year."
        '
        'TextBox144
        '
        Me.TextBox144.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox144.Location = New System.Drawing.Point(-1, 26)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.ReadOnly = True
        Me.TextBox144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox144.Size = New System.Drawing.Size(49, 19)
        Me.TextBox144.TabIndex = 13
        Me.TextBox144.Text = "4.3.1"
        '
        'TextBox145
        '
        Me.TextBox145.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox145.Location = New System.Drawing.Point(47, 3)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.ReadOnly = True
        Me.TextBox145.Size = New System.Drawing.Size(936, 23)
        Me.TextBox145.TabIndex = 12
        Me.TextBox145.Text = "GET Band: Intermediate Phase"
        '
        'TextBox146
        '
        Me.TextBox146.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox146.Location = New System.Drawing.Point(-1, 3)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.ReadOnly = True
        Me.TextBox146.Size = New System.Drawing.Size(49, 23)
        Me.TextBox146.TabIndex = 11
        Me.TextBox146.Text = "4.3"
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton21.Location = New System.Drawing.Point(94, 9)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(44, 21)
        Me.RadioButton21.TabIndex = 3
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "No"
        Me.RadioButton21.UseVisualStyleBackColor = False
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(50, 21)
        Me.RadioButton22.TabIndex = 2
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Text = "Yes"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'lFilename
        '
        Me.lFilename.AutoSize = True
        Me.lFilename.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lFilename.Location = New System.Drawing.Point(335, 6)
        Me.lFilename.Name = "lFilename"
        Me.lFilename.Size = New System.Drawing.Size(67, 16)
        Me.lFilename.TabIndex = 6
        Me.lFilename.Text = "lFilename"
        Me.lFilename.Visible = False
        '
        'ErrP1
        '
        Me.ErrP1.ContainerControl = Me
        '
        'PrintD
        '
        Me.PrintD.UseEXDialog = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(772, 258)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(55, 42)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "For testing only"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(772, 339)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(79, 45)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "For testing only"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'lProgressYear
        '
        Me.lProgressYear.AutoSize = True
        Me.lProgressYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lProgressYear.Location = New System.Drawing.Point(706, 9)
        Me.lProgressYear.Name = "lProgressYear"
        Me.lProgressYear.Size = New System.Drawing.Size(56, 16)
        Me.lProgressYear.TabIndex = 9
        Me.lProgressYear.Text = "Label10"
        Me.lProgressYear.Visible = False
        '
        'lblCapture
        '
        Me.lblCapture.AutoSize = True
        Me.lblCapture.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCapture.Location = New System.Drawing.Point(460, 157)
        Me.lblCapture.Name = "lblCapture"
        Me.lblCapture.Size = New System.Drawing.Size(240, 12)
        Me.lblCapture.TabIndex = 222
        Me.lblCapture.Text = "Capture Grade 12 previous year's performance"
        '
        'fMain
        '
        Me.AcceptButton = Me.bNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(915, 619)
        Me.Controls.Add(Me.lProgressYear)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lFilename)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.bClose)
        Me.Controls.Add(Me.bPrevious)
        Me.Controls.Add(Me.bNext)
        Me.Controls.Add(Me.bSave)
        Me.Controls.Add(Me.TcMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "fMain"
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
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrP1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
