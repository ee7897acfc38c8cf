Partial Class frmRptPara
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptPara))
        '
        'cmdInterest
        '
        Me.cmdInterest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdInterest.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInterest.ForeColor = System.Drawing.Color.Teal
        Me.cmdInterest.Location = New System.Drawing.Point(379, 64)
        Me.cmdInterest.Name = "cmdInterest"
        Me.cmdInterest.Size = New System.Drawing.Size(23, 20)
        Me.cmdInterest.TabIndex = 204
        Me.cmdInterest.UseVisualStyleBackColor = False
        '
        'cmdReligion
        '
        Me.cmdReligion.BackColor = System.Drawing.Color.Silver
        Me.cmdReligion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdReligion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReligion.ForeColor = System.Drawing.Color.Teal
        Me.cmdReligion.Location = New System.Drawing.Point(164, 140)
        Me.cmdReligion.Name = "cmdReligion"
        Me.cmdReligion.Size = New System.Drawing.Size(23, 20)
        Me.cmdReligion.TabIndex = 200
        Me.cmdReligion.UseVisualStyleBackColor = False
        '
        'cmbInterest
        '
        Me.cmbInterest.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbInterest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInterest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInterest.FormattingEnabled = True
        Me.cmbInterest.Location = New System.Drawing.Point(204, 63)
        Me.cmbInterest.Name = "cmbInterest"
        Me.cmbInterest.Size = New System.Drawing.Size(172, 22)
        Me.cmbInterest.TabIndex = 203
        '
        'Label64
        '
        Me.Label64.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label64.ForeColor = System.Drawing.Color.Teal
        Me.Label64.Location = New System.Drawing.Point(202, 47)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(88, 16)
        Me.Label64.TabIndex = 210
        Me.Label64.Text = "Subjects Area"
        '
        'cmbReligion
        '
        Me.cmbReligion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReligion.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbReligion.ForeColor = System.Drawing.Color.Teal
        Me.cmbReligion.FormattingEnabled = True
        Me.cmbReligion.Location = New System.Drawing.Point(16, 139)
        Me.cmbReligion.Name = "cmbReligion"
        Me.cmbReligion.Size = New System.Drawing.Size(145, 22)
        Me.cmbReligion.TabIndex = 199
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label66.ForeColor = System.Drawing.Color.Teal
        Me.Label66.Location = New System.Drawing.Point(14, 121)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(53, 16)
        Me.Label66.TabIndex = 208
        Me.Label66.Text = "Religion"
        '
        'cmdMaritalStatus
        '
        Me.cmdMaritalStatus.BackColor = System.Drawing.Color.Silver
        Me.cmdMaritalStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdMaritalStatus.ForeColor = System.Drawing.Color.Teal
        Me.cmdMaritalStatus.Location = New System.Drawing.Point(164, 86)
        Me.cmdMaritalStatus.Name = "cmdMaritalStatus"
        Me.cmdMaritalStatus.Size = New System.Drawing.Size(23, 20)
        Me.cmdMaritalStatus.TabIndex = 197
        Me.cmdMaritalStatus.UseVisualStyleBackColor = False
        '
        'cmbMaritalStatus
        '
        Me.cmbMaritalStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMaritalStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMaritalStatus.FormattingEnabled = True
        Me.cmbMaritalStatus.Location = New System.Drawing.Point(17, 85)
        Me.cmbMaritalStatus.Name = "cmbMaritalStatus"
        Me.cmbMaritalStatus.Size = New System.Drawing.Size(145, 22)
        Me.cmbMaritalStatus.TabIndex = 196
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.ForeColor = System.Drawing.Color.Teal
        Me.Label68.Location = New System.Drawing.Point(15, 67)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(87, 16)
        Me.Label68.TabIndex = 207
        Me.Label68.Text = "Marital Status"
        '
        'Label69
        '
        Me.Label69.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label69.ForeColor = System.Drawing.Color.Teal
        Me.Label69.Location = New System.Drawing.Point(202, 85)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(111, 16)
        Me.Label69.TabIndex = 206
        Me.Label69.Text = "Level of Education"
        '
        'cmbEduLevel
        '
        Me.cmbEduLevel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbEduLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEduLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEduLevel.ForeColor = System.Drawing.Color.Teal
        Me.cmbEduLevel.FormattingEnabled = True
        Me.cmbEduLevel.Items.AddRange(New Object() {"", "Bachelor Degree", "Masters Degree", "Doctorate Degree", "SHS", "JHS", "Diploma", "Advanced Diploma", "Certificate"})
        Me.cmbEduLevel.Location = New System.Drawing.Point(204, 101)
        Me.cmbEduLevel.Name = "cmbEduLevel"
        Me.cmbEduLevel.Size = New System.Drawing.Size(172, 22)
        Me.cmbEduLevel.TabIndex = 202
        '
        'cmbGender
        '
        Me.cmbGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGender.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGender.ForeColor = System.Drawing.Color.Teal
        Me.cmbGender.FormattingEnabled = True
        Me.cmbGender.ItemHeight = 14
        Me.cmbGender.Items.AddRange(New Object() {"", "Unpecified", "Male", "Female"})
        Me.cmbGender.Location = New System.Drawing.Point(17, 31)
        Me.cmbGender.Name = "cmbGender"
        Me.cmbGender.Size = New System.Drawing.Size(84, 22)
        Me.cmbGender.TabIndex = 195
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label70.ForeColor = System.Drawing.Color.Teal
        Me.Label70.Location = New System.Drawing.Point(15, 13)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(49, 16)
        Me.Label70.TabIndex = 205
        Me.Label70.Text = "Gender"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.LightGray
        Me.Panel16.Controls.Add(Me.Panel23)
        Me.Panel16.Controls.Add(Me.cmdSalaryItem)
        Me.Panel16.Controls.Add(Me.txtSalaryItem)
        Me.Panel16.Controls.Add(Me.Label81)
        Me.Panel16.Controls.Add(Me.cmdEmpID)
        Me.Panel16.Controls.Add(Me.txtEmpID)
        Me.Panel16.Controls.Add(Me.Label65)
        Me.Panel16.Controls.Add(Me.Label57)
        Me.Panel16.Controls.Add(Me.Label63)
        Me.Panel16.Controls.Add(Me.cmbMonth)
        Me.Panel16.Controls.Add(Me.cmbYear)
        Me.Panel16.Location = New System.Drawing.Point(437, 8)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(172, 228)
        Me.Panel16.TabIndex = 229
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Teal
        Me.Panel23.Controls.Add(Me.pic_emp)
        Me.Panel23.Location = New System.Drawing.Point(100, 3)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(69, 75)
        Me.Panel23.TabIndex = 236
        '
        'pic_emp
        '
        Me.pic_emp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pic_emp.BackColor = System.Drawing.Color.Transparent
        Me.pic_emp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_emp.Image = CType(resources.GetObject("pic_emp.Image"), System.Drawing.Image)
        Me.pic_emp.Location = New System.Drawing.Point(5, 5)
        Me.pic_emp.Name = "pic_emp"
        Me.pic_emp.Size = New System.Drawing.Size(59, 65)
        Me.pic_emp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_emp.TabIndex = 101
        Me.pic_emp.TabStop = False
        '
        'cmdSalaryItem
        '
        Me.cmdSalaryItem.BackColor = System.Drawing.Color.Silver
        Me.cmdSalaryItem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSalaryItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSalaryItem.ForeColor = System.Drawing.Color.Teal
        Me.cmdSalaryItem.Location = New System.Drawing.Point(143, 193)
        Me.cmdSalaryItem.Name = "cmdSalaryItem"
        Me.cmdSalaryItem.Size = New System.Drawing.Size(24, 20)
        Me.cmdSalaryItem.TabIndex = 187
        Me.cmdSalaryItem.UseVisualStyleBackColor = False
        '
        'txtSalaryItem
        '
        Me.txtSalaryItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalaryItem.ForeColor = System.Drawing.Color.Teal
        Me.txtSalaryItem.Location = New System.Drawing.Point(9, 193)
        Me.txtSalaryItem.Name = "txtSalaryItem"
        Me.txtSalaryItem.Size = New System.Drawing.Size(131, 21)
        Me.txtSalaryItem.TabIndex = 186
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label81.ForeColor = System.Drawing.Color.Teal
        Me.Label81.Location = New System.Drawing.Point(7, 172)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(74, 16)
        Me.Label81.TabIndex = 188
        Me.Label81.Text = "Salary Item"
        '
        'cmdEmpID
        '
        Me.cmdEmpID.BackColor = System.Drawing.Color.Silver
        Me.cmdEmpID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEmpID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEmpID.ForeColor = System.Drawing.Color.Teal
        Me.cmdEmpID.Location = New System.Drawing.Point(143, 98)
        Me.cmdEmpID.Name = "cmdEmpID"
        Me.cmdEmpID.Size = New System.Drawing.Size(24, 20)
        Me.cmdEmpID.TabIndex = 184
        Me.cmdEmpID.UseVisualStyleBackColor = False
        '
        'txtEmpID
        '
        Me.txtEmpID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpID.ForeColor = System.Drawing.Color.Teal
        Me.txtEmpID.Location = New System.Drawing.Point(9, 98)
        Me.txtEmpID.Name = "txtEmpID"
        Me.txtEmpID.Size = New System.Drawing.Size(131, 21)
        Me.txtEmpID.TabIndex = 183
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label65.ForeColor = System.Drawing.Color.Teal
        Me.Label65.Location = New System.Drawing.Point(7, 77)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(79, 16)
        Me.Label65.TabIndex = 185
        Me.Label65.Text = "Employee ID"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label57.ForeColor = System.Drawing.Color.Teal
        Me.Label57.Location = New System.Drawing.Point(7, 29)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(34, 16)
        Me.Label57.TabIndex = 179
        Me.Label57.Text = "Year"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label63.ForeColor = System.Drawing.Color.Teal
        Me.Label63.Location = New System.Drawing.Point(7, 124)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(43, 16)
        Me.Label63.TabIndex = 178
        Me.Label63.Text = "Month"
        '
        'cmbMonth
        '
        Me.cmbMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMonth.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMonth.ForeColor = System.Drawing.Color.Teal
        Me.cmbMonth.FormattingEnabled = True
        Me.cmbMonth.Items.AddRange(New Object() {"", "January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.cmbMonth.Location = New System.Drawing.Point(9, 145)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Size = New System.Drawing.Size(115, 22)
        Me.cmbMonth.TabIndex = 176
        '
        'cmbYear
        '
        Me.cmbYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYear.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbYear.ForeColor = System.Drawing.Color.Teal
        Me.cmbYear.FormattingEnabled = True
        Me.cmbYear.Items.AddRange(New Object() {"", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025"})
        Me.cmbYear.Location = New System.Drawing.Point(9, 50)
        Me.cmbYear.Name = "cmbYear"
        Me.cmbYear.Size = New System.Drawing.Size(80, 22)
        Me.cmbYear.TabIndex = 177
        '
        'Panel14
        '
        Me.Panel14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel14.BackColor = System.Drawing.Color.LightGray
        Me.Panel14.Controls.Add(Me.Label77)
        Me.Panel14.Controls.Add(Me.Label78)
        Me.Panel14.Controls.Add(Me.dateEmpTo)
        Me.Panel14.Controls.Add(Me.Label76)
        Me.Panel14.Controls.Add(Me.Label75)
        Me.Panel14.Controls.Add(Me.txtNetSalaryTo)
        Me.Panel14.Controls.Add(Me.txtTotalAllowancesTo)
        Me.Panel14.Controls.Add(Me.txtTotalDeductionsTo)
        Me.Panel14.Controls.Add(Me.txtBasicSalaryTo)
        Me.Panel14.Controls.Add(Me.txtNetSalary)
        Me.Panel14.Controls.Add(Me.Label71)
        Me.Panel14.Controls.Add(Me.txtTotalAllowances)
        Me.Panel14.Controls.Add(Me.Label72)
        Me.Panel14.Controls.Add(Me.txtTotalDeductions)
        Me.Panel14.Controls.Add(Me.dateEmp)
        Me.Panel14.Controls.Add(Me.Label67)
        Me.Panel14.Controls.Add(Me.Label73)
        Me.Panel14.Controls.Add(Me.txtBasicSalary)
        Me.Panel14.Controls.Add(Me.Label74)
        Me.Panel14.Location = New System.Drawing.Point(6, 244)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(603, 90)
        Me.Panel14.TabIndex = 228
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label77.ForeColor = System.Drawing.Color.Teal
        Me.Label77.Location = New System.Drawing.Point(450, 60)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(23, 16)
        Me.Label77.TabIndex = 230
        Me.Label77.Text = "To"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label78.ForeColor = System.Drawing.Color.Teal
        Me.Label78.Location = New System.Drawing.Point(435, 33)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(38, 16)
        Me.Label78.TabIndex = 229
        Me.Label78.Text = "From"
        '
        'dateEmpTo
        '
        Me.dateEmpTo.CalendarForeColor = System.Drawing.Color.Teal
        Me.dateEmpTo.CalendarTitleForeColor = System.Drawing.Color.Teal
        Me.dateEmpTo.CustomFormat = "dd/MM/yyyy"
        Me.dateEmpTo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.dateEmpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateEmpTo.Location = New System.Drawing.Point(475, 57)
        Me.dateEmpTo.Name = "dateEmpTo"
        Me.dateEmpTo.Size = New System.Drawing.Size(118, 22)
        Me.dateEmpTo.TabIndex = 228
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label76.ForeColor = System.Drawing.Color.Teal
        Me.Label76.Location = New System.Drawing.Point(18, 60)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(23, 16)
        Me.Label76.TabIndex = 227
        Me.Label76.Text = "To"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label75.ForeColor = System.Drawing.Color.Teal
        Me.Label75.Location = New System.Drawing.Point(3, 33)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(38, 16)
        Me.Label75.TabIndex = 226
        Me.Label75.Text = "From"
        '
        'txtNetSalaryTo
        '
        Me.txtNetSalaryTo.BackColor = System.Drawing.Color.Silver
        Me.txtNetSalaryTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNetSalaryTo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNetSalaryTo.ForeColor = System.Drawing.Color.Green
        Me.txtNetSalaryTo.Location = New System.Drawing.Point(338, 58)
        Me.txtNetSalaryTo.Name = "txtNetSalaryTo"
        Me.txtNetSalaryTo.Size = New System.Drawing.Size(90, 21)
        Me.txtNetSalaryTo.TabIndex = 225
        Me.txtNetSalaryTo.Text = "2000"
        Me.txtNetSalaryTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTotalAllowancesTo
        '
        Me.txtTotalAllowancesTo.BackColor = System.Drawing.Color.Silver
        Me.txtTotalAllowancesTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalAllowancesTo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalAllowancesTo.ForeColor = System.Drawing.Color.DarkGreen
        Me.txtTotalAllowancesTo.Location = New System.Drawing.Point(240, 58)
        Me.txtTotalAllowancesTo.Name = "txtTotalAllowancesTo"
        Me.txtTotalAllowancesTo.Size = New System.Drawing.Size(90, 21)
        Me.txtTotalAllowancesTo.TabIndex = 224
        Me.txtTotalAllowancesTo.Text = "2000"
        Me.txtTotalAllowancesTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTotalDeductionsTo
        '
        Me.txtTotalDeductionsTo.BackColor = System.Drawing.Color.Silver
        Me.txtTotalDeductionsTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalDeductionsTo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDeductionsTo.ForeColor = System.Drawing.Color.DarkRed
        Me.txtTotalDeductionsTo.Location = New System.Drawing.Point(142, 58)
        Me.txtTotalDeductionsTo.Name = "txtTotalDeductionsTo"
        Me.txtTotalDeductionsTo.Size = New System.Drawing.Size(90, 21)
        Me.txtTotalDeductionsTo.TabIndex = 223
        Me.txtTotalDeductionsTo.Text = "2000"
        Me.txtTotalDeductionsTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBasicSalaryTo
        '
        Me.txtBasicSalaryTo.BackColor = System.Drawing.Color.Silver
        Me.txtBasicSalaryTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBasicSalaryTo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBasicSalaryTo.ForeColor = System.Drawing.Color.Teal
        Me.txtBasicSalaryTo.Location = New System.Drawing.Point(44, 58)
        Me.txtBasicSalaryTo.Name = "txtBasicSalaryTo"
        Me.txtBasicSalaryTo.Size = New System.Drawing.Size(90, 21)
        Me.txtBasicSalaryTo.TabIndex = 222
        Me.txtBasicSalaryTo.Text = "2000"
        Me.txtBasicSalaryTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNetSalary
        '
        Me.txtNetSalary.BackColor = System.Drawing.Color.Silver
        Me.txtNetSalary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNetSalary.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNetSalary.ForeColor = System.Drawing.Color.Green
        Me.txtNetSalary.Location = New System.Drawing.Point(338, 31)
        Me.txtNetSalary.Name = "txtNetSalary"
        Me.txtNetSalary.Size = New System.Drawing.Size(90, 21)
        Me.txtNetSalary.TabIndex = 220
        Me.txtNetSalary.Text = "0"
        Me.txtNetSalary.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Green
        Me.Label71.Location = New System.Drawing.Point(349, 11)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(65, 13)
        Me.Label71.TabIndex = 221
        Me.Label71.Text = "Net Salary"
        '
        'txtTotalAllowances
        '
        Me.txtTotalAllowances.BackColor = System.Drawing.Color.Silver
        Me.txtTotalAllowances.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalAllowances.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalAllowances.ForeColor = System.Drawing.Color.DarkGreen
        Me.txtTotalAllowances.Location = New System.Drawing.Point(240, 31)
        Me.txtTotalAllowances.Name = "txtTotalAllowances"
        Me.txtTotalAllowances.Size = New System.Drawing.Size(90, 21)
        Me.txtTotalAllowances.TabIndex = 218
        Me.txtTotalAllowances.Text = "0"
        Me.txtTotalAllowances.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label72.Location = New System.Drawing.Point(248, 11)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(70, 13)
        Me.Label72.TabIndex = 219
        Me.Label72.Text = "Allowances"
        '
        'txtTotalDeductions
        '
        Me.txtTotalDeductions.BackColor = System.Drawing.Color.Silver
        Me.txtTotalDeductions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalDeductions.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDeductions.ForeColor = System.Drawing.Color.DarkRed
        Me.txtTotalDeductions.Location = New System.Drawing.Point(142, 31)
        Me.txtTotalDeductions.Name = "txtTotalDeductions"
        Me.txtTotalDeductions.Size = New System.Drawing.Size(90, 21)
        Me.txtTotalDeductions.TabIndex = 216
        Me.txtTotalDeductions.Text = "0"
        Me.txtTotalDeductions.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dateEmp
        '
        Me.dateEmp.CalendarForeColor = System.Drawing.Color.Teal
        Me.dateEmp.CalendarTitleForeColor = System.Drawing.Color.Teal
        Me.dateEmp.CustomFormat = "dd/MM/yyyy"
        Me.dateEmp.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.dateEmp.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateEmp.Location = New System.Drawing.Point(475, 30)
        Me.dateEmp.Name = "dateEmp"
        Me.dateEmp.Size = New System.Drawing.Size(118, 22)
        Me.dateEmp.TabIndex = 201
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.ForeColor = System.Drawing.Color.Teal
        Me.Label67.Location = New System.Drawing.Point(473, 9)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(93, 16)
        Me.Label67.TabIndex = 209
        Me.Label67.Text = "Date Employed"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.DarkRed
        Me.Label73.Location = New System.Drawing.Point(150, 11)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(70, 13)
        Me.Label73.TabIndex = 217
        Me.Label73.Text = "Deductions"
        '
        'txtBasicSalary
        '
        Me.txtBasicSalary.BackColor = System.Drawing.Color.Silver
        Me.txtBasicSalary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBasicSalary.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBasicSalary.ForeColor = System.Drawing.Color.Teal
        Me.txtBasicSalary.Location = New System.Drawing.Point(44, 31)
        Me.txtBasicSalary.Name = "txtBasicSalary"
        Me.txtBasicSalary.Size = New System.Drawing.Size(90, 21)
        Me.txtBasicSalary.TabIndex = 214
        Me.txtBasicSalary.Text = "0"
        Me.txtBasicSalary.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Teal
        Me.Label74.Location = New System.Drawing.Point(50, 11)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(75, 13)
        Me.Label74.TabIndex = 215
        Me.Label74.Text = "Basic Salary"
        '
        'frmRptPara
        '
        Me.AcceptButton = Me.cmdOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.ClientSize = New System.Drawing.Size(798, 522)
        Me.ControlBox = False
        Me.Controls.Add(Me.panel_Accounts)
        Me.Controls.Add(Me.panelStudent)
        Me.Controls.Add(Me.panelEnrollment)
        Me.Controls.Add(Me.panelResults)
        Me.Controls.Add(Me.panelSponsor)
        Me.Controls.Add(Me.panelEmployee)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.cmdRun)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdOk)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRptPara"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.picEmployee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStudent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSponsor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnrol_, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAssess_, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRecordTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelStudent.ResumeLayout(False)
        Me.panelStudent.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        CType(Me.pic_Stud, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.v11DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelSponsor.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.panelEnrollment.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        CType(Me.studPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelResults.ResumeLayout(False)
        Me.panelResultNoSummary.ResumeLayout(False)
        Me.panelResultNoSummary.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        CType(Me.pic__stud, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelResultSummary.ResumeLayout(False)
        Me.panelResultSummary.PerformLayout()
        Me.panel_Accounts.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        CType(Me.pic_ssstu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelEmployee.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        CType(Me.pic_emp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
