Partial Class frmRptPara
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptPara))
        '
        'cmdSt_District
        '
        Me.cmdSt_District.Size = New System.Drawing.Size(24, 22)
        Me.cmdSt_District.TabIndex = 19
        Me.ToolTipRpt.SetToolTip(Me.cmdSt_District, "Select District")
        Me.cmdSt_District.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label12.Location = New System.Drawing.Point(362, 144)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 18)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Person"
        '
        'cmdSt_Country
        '
        Me.cmdSt_Country.BackColor = System.Drawing.Color.DarkGray
        Me.cmdSt_Country.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSt_Country.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSt_Country.ForeColor = System.Drawing.Color.Teal
        Me.cmdSt_Country.Location = New System.Drawing.Point(598, 174)
        Me.cmdSt_Country.Name = "cmdSt_Country"
        Me.cmdSt_Country.Size = New System.Drawing.Size(24, 22)
        Me.cmdSt_Country.TabIndex = 17
        Me.ToolTipRpt.SetToolTip(Me.cmdSt_Country, "Select Nationality")
        Me.cmdSt_Country.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label11.Location = New System.Drawing.Point(355, 175)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 18)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Country"
        '
        'cmdSt_Person
        '
        Me.cmdSt_Person.BackColor = System.Drawing.Color.DarkGray
        Me.cmdSt_Person.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSt_Person.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSt_Person.ForeColor = System.Drawing.Color.Teal
        Me.cmdSt_Person.Location = New System.Drawing.Point(598, 143)
        Me.cmdSt_Person.Name = "cmdSt_Person"
        Me.cmdSt_Person.Size = New System.Drawing.Size(24, 22)
        Me.cmdSt_Person.TabIndex = 16
        Me.ToolTipRpt.SetToolTip(Me.cmdSt_Person, "Select Student' Personality")
        Me.cmdSt_Person.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label24.Location = New System.Drawing.Point(361, 206)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(47, 18)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "Region"
        '
        'cmdSt_Religion
        '
        Me.cmdSt_Religion.BackColor = System.Drawing.Color.DarkGray
        Me.cmdSt_Religion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSt_Religion.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSt_Religion.ForeColor = System.Drawing.Color.Teal
        Me.cmdSt_Religion.Location = New System.Drawing.Point(598, 111)
        Me.cmdSt_Religion.Name = "cmdSt_Religion"
        Me.cmdSt_Religion.Size = New System.Drawing.Size(24, 22)
        Me.cmdSt_Religion.TabIndex = 15
        Me.ToolTipRpt.SetToolTip(Me.cmdSt_Religion, "Select Religion")
        Me.cmdSt_Religion.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label23.Location = New System.Drawing.Point(357, 239)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(51, 18)
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "District"
        '
        'cmdSt_PrSch
        '
        Me.cmdSt_PrSch.BackColor = System.Drawing.Color.DarkGray
        Me.cmdSt_PrSch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSt_PrSch.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSt_PrSch.ForeColor = System.Drawing.Color.Teal
        Me.cmdSt_PrSch.Location = New System.Drawing.Point(598, 77)
        Me.cmdSt_PrSch.Name = "cmdSt_PrSch"
        Me.cmdSt_PrSch.Size = New System.Drawing.Size(24, 22)
        Me.cmdSt_PrSch.TabIndex = 14
        Me.ToolTipRpt.SetToolTip(Me.cmdSt_PrSch, "Select Previous School attended")
        Me.cmdSt_PrSch.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label22.Location = New System.Drawing.Point(377, 271)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(31, 18)
        Me.Label22.TabIndex = 20
        Me.Label22.Text = "City"
        '
        'cmdSt_Guardian
        '
        Me.cmdSt_Guardian.BackColor = System.Drawing.Color.DarkGray
        Me.cmdSt_Guardian.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSt_Guardian.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSt_Guardian.ForeColor = System.Drawing.Color.Teal
        Me.cmdSt_Guardian.Location = New System.Drawing.Point(598, 43)
        Me.cmdSt_Guardian.Name = "cmdSt_Guardian"
        Me.cmdSt_Guardian.Size = New System.Drawing.Size(24, 22)
        Me.cmdSt_Guardian.TabIndex = 13
        Me.ToolTipRpt.SetToolTip(Me.cmdSt_Guardian, "Select Guardian")
        Me.cmdSt_Guardian.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label21.Location = New System.Drawing.Point(360, 302)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 18)
        Me.Label21.TabIndex = 21
        Me.Label21.Text = "Suburb"
        '
        'cmdSt_Paternal
        '
        Me.cmdSt_Paternal.BackColor = System.Drawing.Color.DarkGray
        Me.cmdSt_Paternal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSt_Paternal.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSt_Paternal.ForeColor = System.Drawing.Color.Teal
        Me.cmdSt_Paternal.Location = New System.Drawing.Point(598, 10)
        Me.cmdSt_Paternal.Name = "cmdSt_Paternal"
        Me.cmdSt_Paternal.Size = New System.Drawing.Size(24, 22)
        Me.cmdSt_Paternal.TabIndex = 12
        Me.ToolTipRpt.SetToolTip(Me.cmdSt_Paternal, "Select Father")
        Me.cmdSt_Paternal.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label20.Location = New System.Drawing.Point(363, 333)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 18)
        Me.Label20.TabIndex = 22
        Me.Label20.Text = "Status"
        '
        'cmdSt_Maternal
        '
        Me.cmdSt_Maternal.BackColor = System.Drawing.Color.DarkGray
        Me.cmdSt_Maternal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSt_Maternal.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSt_Maternal.ForeColor = System.Drawing.Color.Teal
        Me.cmdSt_Maternal.Location = New System.Drawing.Point(307, 332)
        Me.cmdSt_Maternal.Name = "cmdSt_Maternal"
        Me.cmdSt_Maternal.Size = New System.Drawing.Size(24, 22)
        Me.cmdSt_Maternal.TabIndex = 11
        Me.ToolTipRpt.SetToolTip(Me.cmdSt_Maternal, "Select Mother")
        Me.cmdSt_Maternal.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label19.Location = New System.Drawing.Point(29, 11)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 18)
        Me.Label19.TabIndex = 23
        Me.Label19.Text = "Student #"
        '
        'cmdSt_SpDiet
        '
        Me.cmdSt_SpDiet.BackColor = System.Drawing.Color.DarkGray
        Me.cmdSt_SpDiet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSt_SpDiet.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSt_SpDiet.ForeColor = System.Drawing.Color.Teal
        Me.cmdSt_SpDiet.Location = New System.Drawing.Point(307, 301)
        Me.cmdSt_SpDiet.Name = "cmdSt_SpDiet"
        Me.cmdSt_SpDiet.Size = New System.Drawing.Size(24, 22)
        Me.cmdSt_SpDiet.TabIndex = 10
        Me.ToolTipRpt.SetToolTip(Me.cmdSt_SpDiet, "Select Special Diet")
        Me.cmdSt_SpDiet.UseVisualStyleBackColor = False
        '
        'txtSt_District
        '
        Me.txtSt_District.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_District.Location = New System.Drawing.Point(412, 237)
        Me.txtSt_District.Name = "txtSt_District"
        Me.txtSt_District.ReadOnly = True
        Me.txtSt_District.Size = New System.Drawing.Size(44, 23)
        Me.txtSt_District.TabIndex = 66
        '
        'cmdSt_BloodGroup
        '
        Me.cmdSt_BloodGroup.BackColor = System.Drawing.Color.DarkGray
        Me.cmdSt_BloodGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSt_BloodGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSt_BloodGroup.ForeColor = System.Drawing.Color.Teal
        Me.cmdSt_BloodGroup.Location = New System.Drawing.Point(143, 270)
        Me.cmdSt_BloodGroup.Name = "cmdSt_BloodGroup"
        Me.cmdSt_BloodGroup.Size = New System.Drawing.Size(24, 22)
        Me.cmdSt_BloodGroup.TabIndex = 9
        Me.ToolTipRpt.SetToolTip(Me.cmdSt_BloodGroup, "Select Blood Group")
        Me.cmdSt_BloodGroup.UseVisualStyleBackColor = False
        '
        'cmbSt_Gender
        '
        Me.cmbSt_Gender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSt_Gender.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSt_Gender.FormattingEnabled = True
        Me.cmbSt_Gender.Items.AddRange(New Object() {"", "Male", "Female"})
        Me.cmbSt_Gender.Location = New System.Drawing.Point(97, 40)
        Me.cmbSt_Gender.Name = "cmbSt_Gender"
        Me.cmbSt_Gender.Size = New System.Drawing.Size(109, 26)
        Me.cmbSt_Gender.TabIndex = 1
        '
        'cmdSt_Allergies
        '
        Me.cmdSt_Allergies.BackColor = System.Drawing.Color.DarkGray
        Me.cmdSt_Allergies.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSt_Allergies.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSt_Allergies.ForeColor = System.Drawing.Color.Teal
        Me.cmdSt_Allergies.Location = New System.Drawing.Point(307, 205)
        Me.cmdSt_Allergies.Name = "cmdSt_Allergies"
        Me.cmdSt_Allergies.Size = New System.Drawing.Size(24, 22)
        Me.cmdSt_Allergies.TabIndex = 7
        Me.ToolTipRpt.SetToolTip(Me.cmdSt_Allergies, "Select Allergies")
        Me.cmdSt_Allergies.UseVisualStyleBackColor = False
        '
        'cmbSt_RegAY
        '
        Me.cmbSt_RegAY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSt_RegAY.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSt_RegAY.ForeColor = System.Drawing.Color.Teal
        Me.cmbSt_RegAY.FormattingEnabled = True
        Me.cmbSt_RegAY.Items.AddRange(New Object() {"", "2015-2016", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030"})
        Me.cmbSt_RegAY.Location = New System.Drawing.Point(97, 108)
        Me.cmbSt_RegAY.Name = "cmbSt_RegAY"
        Me.cmbSt_RegAY.Size = New System.Drawing.Size(109, 26)
        Me.cmbSt_RegAY.TabIndex = 3
        '
        'txtSt_Guardian
        '
        Me.txtSt_Guardian.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_Guardian.Location = New System.Drawing.Point(412, 42)
        Me.txtSt_Guardian.Name = "txtSt_Guardian"
        Me.txtSt_Guardian.ReadOnly = True
        Me.txtSt_Guardian.Size = New System.Drawing.Size(44, 23)
        Me.txtSt_Guardian.TabIndex = 66
        '
        'dateSt_RegDateFrom
        '
        Me.dateSt_RegDateFrom.CalendarFont = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateSt_RegDateFrom.CustomFormat = "dd-MMM-yy"
        Me.dateSt_RegDateFrom.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateSt_RegDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateSt_RegDateFrom.Location = New System.Drawing.Point(97, 142)
        Me.dateSt_RegDateFrom.Name = "dateSt_RegDateFrom"
        Me.dateSt_RegDateFrom.Size = New System.Drawing.Size(109, 23)
        Me.dateSt_RegDateFrom.TabIndex = 4
        '
        'cmdSt_Health
        '
        Me.cmdSt_Health.BackColor = System.Drawing.Color.DarkGray
        Me.cmdSt_Health.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSt_Health.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSt_Health.ForeColor = System.Drawing.Color.Teal
        Me.cmdSt_Health.Location = New System.Drawing.Point(307, 174)
        Me.cmdSt_Health.Name = "cmdSt_Health"
        Me.cmdSt_Health.Size = New System.Drawing.Size(24, 22)
        Me.cmdSt_Health.TabIndex = 6
        Me.ToolTipRpt.SetToolTip(Me.cmdSt_Health, "Select Medical Condition")
        Me.cmdSt_Health.UseVisualStyleBackColor = False
        '
        'dateSt_RegDateTo
        '
        Me.dateSt_RegDateTo.CalendarFont = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateSt_RegDateTo.CustomFormat = "dd-MMM-yy"
        Me.dateSt_RegDateTo.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateSt_RegDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateSt_RegDateTo.Location = New System.Drawing.Point(207, 142)
        Me.dateSt_RegDateTo.Name = "dateSt_RegDateTo"
        Me.dateSt_RegDateTo.Size = New System.Drawing.Size(99, 23)
        Me.dateSt_RegDateTo.TabIndex = 5
        '
        'cmbst_Sickler
        '
        Me.cmbst_Sickler.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbst_Sickler.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbst_Sickler.ForeColor = System.Drawing.Color.Teal
        Me.cmbst_Sickler.FormattingEnabled = True
        Me.cmbst_Sickler.Items.AddRange(New Object() {"", "Yes", "No"})
        Me.cmbst_Sickler.Location = New System.Drawing.Point(97, 235)
        Me.cmbst_Sickler.Name = "cmbst_Sickler"
        Me.cmbst_Sickler.Size = New System.Drawing.Size(44, 26)
        Me.cmbst_Sickler.TabIndex = 8
        '
        'cmbSt_Status
        '
        Me.cmbSt_Status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSt_Status.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSt_Status.ForeColor = System.Drawing.Color.Teal
        Me.cmbSt_Status.FormattingEnabled = True
        Me.cmbSt_Status.Items.AddRange(New Object() {"", "Registered", "Quit School"})
        Me.cmbSt_Status.Location = New System.Drawing.Point(412, 329)
        Me.cmbSt_Status.Name = "cmbSt_Status"
        Me.cmbSt_Status.Size = New System.Drawing.Size(185, 26)
        Me.cmbSt_Status.TabIndex = 22
        '
        'txtSt_Allergies
        '
        Me.txtSt_Allergies.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_Allergies.Location = New System.Drawing.Point(97, 204)
        Me.txtSt_Allergies.Name = "txtSt_Allergies"
        Me.txtSt_Allergies.ReadOnly = True
        Me.txtSt_Allergies.Size = New System.Drawing.Size(44, 23)
        Me.txtSt_Allergies.TabIndex = 66
        '
        'txtSt_Suburb
        '
        Me.txtSt_Suburb.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_Suburb.Location = New System.Drawing.Point(412, 300)
        Me.txtSt_Suburb.Name = "txtSt_Suburb"
        Me.txtSt_Suburb.ReadOnly = True
        Me.txtSt_Suburb.Size = New System.Drawing.Size(44, 23)
        Me.txtSt_Suburb.TabIndex = 66
        '
        'txtSt_Health
        '
        Me.txtSt_Health.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_Health.Location = New System.Drawing.Point(97, 173)
        Me.txtSt_Health.Name = "txtSt_Health"
        Me.txtSt_Health.ReadOnly = True
        Me.txtSt_Health.Size = New System.Drawing.Size(44, 23)
        Me.txtSt_Health.TabIndex = 66
        '
        'txtSt_City
        '
        Me.txtSt_City.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_City.Location = New System.Drawing.Point(412, 269)
        Me.txtSt_City.Name = "txtSt_City"
        Me.txtSt_City.ReadOnly = True
        Me.txtSt_City.Size = New System.Drawing.Size(44, 23)
        Me.txtSt_City.TabIndex = 66
        '
        'cmbSt_RegTerm
        '
        Me.cmbSt_RegTerm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSt_RegTerm.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSt_RegTerm.FormattingEnabled = True
        Me.cmbSt_RegTerm.Items.AddRange(New Object() {"", "1", "2", "3"})
        Me.cmbSt_RegTerm.Location = New System.Drawing.Point(97, 74)
        Me.cmbSt_RegTerm.Name = "cmbSt_RegTerm"
        Me.cmbSt_RegTerm.Size = New System.Drawing.Size(109, 26)
        Me.cmbSt_RegTerm.TabIndex = 2
        '
        'txtSt_Person
        '
        Me.txtSt_Person.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_Person.Location = New System.Drawing.Point(412, 142)
        Me.txtSt_Person.Name = "txtSt_Person"
        Me.txtSt_Person.ReadOnly = True
        Me.txtSt_Person.Size = New System.Drawing.Size(44, 23)
        Me.txtSt_Person.TabIndex = 66
        '
        'txtSt_BloodGroup
        '
        Me.txtSt_BloodGroup.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_BloodGroup.Location = New System.Drawing.Point(97, 269)
        Me.txtSt_BloodGroup.Name = "txtSt_BloodGroup"
        Me.txtSt_BloodGroup.ReadOnly = True
        Me.txtSt_BloodGroup.Size = New System.Drawing.Size(45, 23)
        Me.txtSt_BloodGroup.TabIndex = 41
        '
        'txtSt_Country_Name
        '
        Me.txtSt_Country_Name.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_Country_Name.Location = New System.Drawing.Point(457, 173)
        Me.txtSt_Country_Name.Name = "txtSt_Country_Name"
        Me.txtSt_Country_Name.ReadOnly = True
        Me.txtSt_Country_Name.Size = New System.Drawing.Size(140, 23)
        Me.txtSt_Country_Name.TabIndex = 66
        '
        'txtSt_SpDiet
        '
        Me.txtSt_SpDiet.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_SpDiet.Location = New System.Drawing.Point(97, 300)
        Me.txtSt_SpDiet.Name = "txtSt_SpDiet"
        Me.txtSt_SpDiet.ReadOnly = True
        Me.txtSt_SpDiet.Size = New System.Drawing.Size(44, 23)
        Me.txtSt_SpDiet.TabIndex = 66
        '
        'txtSt_Country
        '
        Me.txtSt_Country.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_Country.Location = New System.Drawing.Point(412, 173)
        Me.txtSt_Country.Name = "txtSt_Country"
        Me.txtSt_Country.ReadOnly = True
        Me.txtSt_Country.Size = New System.Drawing.Size(44, 23)
        Me.txtSt_Country.TabIndex = 66
        '
        'txtSt_Maternal
        '
        Me.txtSt_Maternal.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_Maternal.Location = New System.Drawing.Point(97, 331)
        Me.txtSt_Maternal.Name = "txtSt_Maternal"
        Me.txtSt_Maternal.ReadOnly = True
        Me.txtSt_Maternal.Size = New System.Drawing.Size(44, 23)
        Me.txtSt_Maternal.TabIndex = 66
        '
        'txtSt_Paternal
        '
        Me.txtSt_Paternal.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_Paternal.Location = New System.Drawing.Point(412, 9)
        Me.txtSt_Paternal.Name = "txtSt_Paternal"
        Me.txtSt_Paternal.ReadOnly = True
        Me.txtSt_Paternal.Size = New System.Drawing.Size(44, 23)
        Me.txtSt_Paternal.TabIndex = 66
        '
        'txtSt_PrSch
        '
        Me.txtSt_PrSch.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_PrSch.Location = New System.Drawing.Point(412, 76)
        Me.txtSt_PrSch.Name = "txtSt_PrSch"
        Me.txtSt_PrSch.ReadOnly = True
        Me.txtSt_PrSch.Size = New System.Drawing.Size(44, 23)
        Me.txtSt_PrSch.TabIndex = 66
        '
        'txtSt_Religion
        '
        Me.txtSt_Religion.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSt_Religion.Location = New System.Drawing.Point(412, 110)
        Me.txtSt_Religion.Name = "txtSt_Religion"
        Me.txtSt_Religion.ReadOnly = True
        Me.txtSt_Religion.Size = New System.Drawing.Size(44, 23)
        Me.txtSt_Religion.TabIndex = 66
        '
        'cmdRun
        '
        Me.cmdRun.BackColor = System.Drawing.Color.Silver
        Me.cmdRun.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRun.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRun.ForeColor = System.Drawing.Color.Teal
        Me.cmdRun.Location = New System.Drawing.Point(596, 489)
        Me.cmdRun.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdRun.Name = "cmdRun"
        Me.cmdRun.Size = New System.Drawing.Size(97, 27)
        Me.cmdRun.TabIndex = 11
        Me.cmdRun.Text = "&Run Report"
        Me.cmdRun.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkGray
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Location = New System.Drawing.Point(148, 9)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(641, 107)
        Me.Panel3.TabIndex = 12
        '
        'Panel8
        '
        Me.Panel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel8.BackColor = System.Drawing.Color.Silver
        Me.Panel8.Controls.Add(Me.Label54)
        Me.Panel8.Controls.Add(Me.Label26)
        Me.Panel8.Controls.Add(Me.dateTo)
        Me.Panel8.Controls.Add(Me.cmbUserID)
        Me.Panel8.Controls.Add(Me.Label3)
        Me.Panel8.Controls.Add(Me.dateFrom)
        Me.Panel8.Controls.Add(Me.Label25)
        Me.Panel8.Location = New System.Drawing.Point(282, 22)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(346, 75)
        Me.Panel8.TabIndex = 74
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label54.Location = New System.Drawing.Point(197, 49)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(21, 18)
        Me.Label54.TabIndex = 71
        Me.Label54.Text = "To"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label26.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label26.Location = New System.Drawing.Point(12, 6)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(136, 40)
        Me.Label26.TabIndex = 16
        Me.Label26.Text = "Date " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Created / Modified"
        '
        'dateTo
        '
        Me.dateTo.CalendarFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateTo.CustomFormat = "dd-MMM-yy"
        Me.dateTo.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.dateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateTo.Location = New System.Drawing.Point(220, 47)
        Me.dateTo.Name = "dateTo"
        Me.dateTo.Size = New System.Drawing.Size(120, 23)
        Me.dateTo.TabIndex = 14
        '
        'cmbUserID
        '
        Me.cmbUserID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUserID.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmbUserID.ForeColor = System.Drawing.Color.Teal
        Me.cmbUserID.FormattingEnabled = True
        Me.cmbUserID.Location = New System.Drawing.Point(220, 3)
        Me.cmbUserID.Name = "cmbUserID"
        Me.cmbUserID.Size = New System.Drawing.Size(119, 24)
        Me.cmbUserID.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label3.Location = New System.Drawing.Point(168, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 18)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "User ID"
        '
        'dateFrom
        '
        Me.dateFrom.CalendarFont = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateFrom.CustomFormat = "dd-MMM-yy"
        Me.dateFrom.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.dateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateFrom.Location = New System.Drawing.Point(54, 47)
        Me.dateFrom.Name = "dateFrom"
        Me.dateFrom.Size = New System.Drawing.Size(120, 23)
        Me.dateFrom.TabIndex = 13
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label25.Location = New System.Drawing.Point(13, 49)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(38, 18)
        Me.Label25.TabIndex = 12
        Me.Label25.Text = "From"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Silver
        Me.Panel6.Controls.Add(Me.lblStudentNom)
        Me.Panel6.Controls.Add(Me.Label27)
        Me.Panel6.Controls.Add(Me.cmbSelectReport)
        Me.Panel6.Controls.Add(Me.cmdHelp)
        Me.Panel6.Location = New System.Drawing.Point(13, 21)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(258, 77)
        Me.Panel6.TabIndex = 73
        '
        'lblStudentNom
        '
        Me.lblStudentNom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStudentNom.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStudentNom.ForeColor = System.Drawing.Color.Teal
        Me.lblStudentNom.Location = New System.Drawing.Point(16, 50)
        Me.lblStudentNom.Name = "lblStudentNom"
        Me.lblStudentNom.Size = New System.Drawing.Size(209, 18)
        Me.lblStudentNom.TabIndex = 72
        Me.lblStudentNom.Text = "Student Nom"
        Me.lblStudentNom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label27.Location = New System.Drawing.Point(9, 4)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 18)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "Select Report"
        '
        'cmbSelectReport
        '
        Me.cmbSelectReport.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelectReport.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSelectReport.ForeColor = System.Drawing.Color.Teal
        Me.cmbSelectReport.FormattingEnabled = True
        Me.cmbSelectReport.Location = New System.Drawing.Point(11, 25)
        Me.cmbSelectReport.Name = "cmbSelectReport"
        Me.cmbSelectReport.Size = New System.Drawing.Size(211, 24)
        Me.cmbSelectReport.TabIndex = 23
        '
        'cmdHelp
        '
        Me.cmdHelp.BackColor = System.Drawing.Color.White
        Me.cmdHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdHelp.ForeColor = System.Drawing.Color.Teal
        Me.cmdHelp.Image = CType(resources.GetObject("cmdHelp.Image"), System.Drawing.Image)
        Me.cmdHelp.Location = New System.Drawing.Point(222, 25)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(25, 24)
        Me.cmdHelp.TabIndex = 70
        Me.cmdHelp.UseVisualStyleBackColor = False
        '
        'v11DataSet
        '
        Me.v11DataSet.DataSetName = "NewDataSet"
        '
        'v11Command
        '
        Me.v11Command.Connection = Me.v11Connection
        '
        'v11DataAdapter
        '
        Me.v11DataAdapter.DeleteCommand = Me.v11Command
        Me.v11DataAdapter.InsertCommand = Me.v11Command
        Me.v11DataAdapter.SelectCommand = Me.v11Command
        Me.v11DataAdapter.UpdateCommand = Me.v11Command
        '
        'myCommand
        '
        Me.myCommand.Connection = Me.myConnection
        '
        'myDataAdapter
        '
        Me.myDataAdapter.DeleteCommand = Me.myCommand
        Me.myDataAdapter.InsertCommand = Me.myCommand
        Me.myDataAdapter.SelectCommand = Me.myCommand
        Me.myDataAdapter.UpdateCommand = Me.myCommand
        '
        '_Command
        '
        Me._Command.Connection = Me._Connection
        '
        '_DataAdapter
        '
        Me._DataAdapter.DeleteCommand = Me._Command
        Me._DataAdapter.InsertCommand = Me._Command
        Me._DataAdapter.SelectCommand = Me._Command
        Me._DataAdapter.UpdateCommand = Me._Command
        '
        'panelSponsor
        '
        Me.panelSponsor.BackColor = System.Drawing.Color.DarkGray
        Me.panelSponsor.Controls.Add(Me.Panel4)
        Me.panelSponsor.Controls.Add(Me.Panel2)
        Me.panelSponsor.Location = New System.Drawing.Point(148, 119)
        Me.panelSponsor.Name = "panelSponsor"
        Me.panelSponsor.Size = New System.Drawing.Size(641, 365)
        Me.panelSponsor.TabIndex = 71
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Controls.Add(Me.txtsp_Name)
        Me.Panel4.Controls.Add(Me.cmbsp_Gender)
        Me.Panel4.Controls.Add(Me.Label34)
        Me.Panel4.Controls.Add(Me.Label33)
        Me.Panel4.Controls.Add(Me.Label28)
        Me.Panel4.Controls.Add(Me.txtsp_MaritalStatus_Name)
        Me.Panel4.Controls.Add(Me.txtsp_No)
        Me.Panel4.Controls.Add(Me.cmdsp_No)
        Me.Panel4.Controls.Add(Me.txtsp_MaritalStatus)
        Me.Panel4.Controls.Add(Me.cmdsp_MaritalStatus)
        Me.Panel4.Location = New System.Drawing.Point(38, 31)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(559, 91)
        Me.Panel4.TabIndex = 102
        '
        'txtsp_Name
        '
        Me.txtsp_Name.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtsp_Name.Location = New System.Drawing.Point(130, 16)
        Me.txtsp_Name.Name = "txtsp_Name"
        Me.txtsp_Name.ReadOnly = True
        Me.txtsp_Name.Size = New System.Drawing.Size(389, 23)
        Me.txtsp_Name.TabIndex = 82
        '
        'cmbsp_Gender
        '
        Me.cmbsp_Gender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbsp_Gender.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmbsp_Gender.FormattingEnabled = True
        Me.cmbsp_Gender.Items.AddRange(New Object() {"", "Male", "Female"})
        Me.cmbsp_Gender.Location = New System.Drawing.Point(68, 48)
        Me.cmbsp_Gender.Name = "cmbsp_Gender"
        Me.cmbsp_Gender.Size = New System.Drawing.Size(137, 26)
        Me.cmbsp_Gender.TabIndex = 1
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label34.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label34.Location = New System.Drawing.Point(10, 52)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(50, 18)
        Me.Label34.TabIndex = 68
        Me.Label34.Text = "Gender"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label33.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label33.Location = New System.Drawing.Point(214, 52)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(90, 18)
        Me.Label33.TabIndex = 70
        Me.Label33.Text = "Marital Status"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label28.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label28.Location = New System.Drawing.Point(29, 18)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(31, 18)
        Me.Label28.TabIndex = 79
        Me.Label28.Text = "ID #"
        '
        'txtsp_MaritalStatus_Name
        '
        Me.txtsp_MaritalStatus_Name.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtsp_MaritalStatus_Name.Location = New System.Drawing.Point(368, 50)
        Me.txtsp_MaritalStatus_Name.Name = "txtsp_MaritalStatus_Name"
        Me.txtsp_MaritalStatus_Name.ReadOnly = True
        Me.txtsp_MaritalStatus_Name.Size = New System.Drawing.Size(151, 23)
        Me.txtsp_MaritalStatus_Name.TabIndex = 88
        '
        'txtsp_No
        '
        Me.txtsp_No.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtsp_No.Location = New System.Drawing.Point(68, 16)
        Me.txtsp_No.Name = "txtsp_No"
        Me.txtsp_No.ReadOnly = True
        Me.txtsp_No.Size = New System.Drawing.Size(54, 23)
        Me.txtsp_No.TabIndex = 100
        '
        'cmdsp_No
        '
        Me.cmdsp_No.BackColor = System.Drawing.Color.DarkGray
        Me.cmdsp_No.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmdsp_No.Location = New System.Drawing.Point(519, 14)
        Me.cmdsp_No.Name = "cmdsp_No"
        Me.cmdsp_No.Size = New System.Drawing.Size(24, 26)
        Me.cmdsp_No.TabIndex = 0
        Me.cmdsp_No.UseVisualStyleBackColor = False
        '
        'txtsp_MaritalStatus
        '
        Me.txtsp_MaritalStatus.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtsp_MaritalStatus.Location = New System.Drawing.Point(312, 50)
        Me.txtsp_MaritalStatus.Name = "txtsp_MaritalStatus"
        Me.txtsp_MaritalStatus.ReadOnly = True
        Me.txtsp_MaritalStatus.Size = New System.Drawing.Size(54, 23)
        Me.txtsp_MaritalStatus.TabIndex = 92
        '
        'cmdsp_MaritalStatus
        '
        Me.cmdsp_MaritalStatus.BackColor = System.Drawing.Color.DarkGray
        Me.cmdsp_MaritalStatus.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmdsp_MaritalStatus.Location = New System.Drawing.Point(519, 48)
        Me.cmdsp_MaritalStatus.Name = "cmdsp_MaritalStatus"
        Me.cmdsp_MaritalStatus.Size = New System.Drawing.Size(24, 26)
        Me.cmdsp_MaritalStatus.TabIndex = 3
        Me.cmdsp_MaritalStatus.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Controls.Add(Me.txtsp_BusinessWorkPlace)
        Me.Panel2.Controls.Add(Me.txtsp_BusinessID_Name)
        Me.Panel2.Controls.Add(Me.txtsp_ProfessionWorkPlace)
        Me.Panel2.Controls.Add(Me.txtsp_ProfessionID_Name)
        Me.Panel2.Controls.Add(Me.cmdsp_Business)
        Me.Panel2.Controls.Add(Me.cmdsp_Profession)
        Me.Panel2.Controls.Add(Me.txtsp_BusinessID)
        Me.Panel2.Controls.Add(Me.txtsp_ProfessionID)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.Label30)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Location = New System.Drawing.Point(38, 134)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(559, 200)
        Me.Panel2.TabIndex = 101
        '
        'txtsp_BusinessWorkPlace
        '
        Me.txtsp_BusinessWorkPlace.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtsp_BusinessWorkPlace.Location = New System.Drawing.Point(95, 151)
        Me.txtsp_BusinessWorkPlace.Name = "txtsp_BusinessWorkPlace"
        Me.txtsp_BusinessWorkPlace.Size = New System.Drawing.Size(424, 23)
        Me.txtsp_BusinessWorkPlace.TabIndex = 7
        '
        'txtsp_BusinessID_Name
        '
        Me.txtsp_BusinessID_Name.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtsp_BusinessID_Name.Location = New System.Drawing.Point(185, 111)
        Me.txtsp_BusinessID_Name.Name = "txtsp_BusinessID_Name"
        Me.txtsp_BusinessID_Name.ReadOnly = True
        Me.txtsp_BusinessID_Name.Size = New System.Drawing.Size(334, 23)
        Me.txtsp_BusinessID_Name.TabIndex = 87
        '
        'txtsp_ProfessionWorkPlace
        '
        Me.txtsp_ProfessionWorkPlace.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtsp_ProfessionWorkPlace.Location = New System.Drawing.Point(95, 68)
        Me.txtsp_ProfessionWorkPlace.Name = "txtsp_ProfessionWorkPlace"
        Me.txtsp_ProfessionWorkPlace.Size = New System.Drawing.Size(424, 23)
        Me.txtsp_ProfessionWorkPlace.TabIndex = 5
        '
        'txtsp_ProfessionID_Name
        '
        Me.txtsp_ProfessionID_Name.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtsp_ProfessionID_Name.Location = New System.Drawing.Point(185, 27)
        Me.txtsp_ProfessionID_Name.Name = "txtsp_ProfessionID_Name"
        Me.txtsp_ProfessionID_Name.ReadOnly = True
        Me.txtsp_ProfessionID_Name.Size = New System.Drawing.Size(334, 23)
        Me.txtsp_ProfessionID_Name.TabIndex = 85
        '
        'cmdsp_Business
        '
        Me.cmdsp_Business.BackColor = System.Drawing.Color.DarkGray
        Me.cmdsp_Business.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmdsp_Business.Location = New System.Drawing.Point(519, 109)
        Me.cmdsp_Business.Name = "cmdsp_Business"
        Me.cmdsp_Business.Size = New System.Drawing.Size(24, 26)
        Me.cmdsp_Business.TabIndex = 6
        Me.cmdsp_Business.UseVisualStyleBackColor = False
        '
        'cmdsp_Profession
        '
        Me.cmdsp_Profession.BackColor = System.Drawing.Color.DarkGray
        Me.cmdsp_Profession.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmdsp_Profession.Location = New System.Drawing.Point(519, 25)
        Me.cmdsp_Profession.Name = "cmdsp_Profession"
        Me.cmdsp_Profession.Size = New System.Drawing.Size(24, 26)
        Me.cmdsp_Profession.TabIndex = 4
        Me.cmdsp_Profession.UseVisualStyleBackColor = False
        '
        'txtsp_BusinessID
        '
        Me.txtsp_BusinessID.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtsp_BusinessID.Location = New System.Drawing.Point(95, 111)
        Me.txtsp_BusinessID.Name = "txtsp_BusinessID"
        Me.txtsp_BusinessID.ReadOnly = True
        Me.txtsp_BusinessID.Size = New System.Drawing.Size(84, 23)
        Me.txtsp_BusinessID.TabIndex = 89
        '
        'txtsp_ProfessionID
        '
        Me.txtsp_ProfessionID.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtsp_ProfessionID.Location = New System.Drawing.Point(95, 27)
        Me.txtsp_ProfessionID.Name = "txtsp_ProfessionID"
        Me.txtsp_ProfessionID.ReadOnly = True
        Me.txtsp_ProfessionID.Size = New System.Drawing.Size(84, 23)
        Me.txtsp_ProfessionID.TabIndex = 83
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label29.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label29.Location = New System.Drawing.Point(20, 153)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(72, 18)
        Me.Label29.TabIndex = 77
        Me.Label29.Text = "Work Place"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label30.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label30.Location = New System.Drawing.Point(34, 113)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(58, 18)
        Me.Label30.TabIndex = 75
        Me.Label30.Text = "Business"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label31.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label31.Location = New System.Drawing.Point(20, 70)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(72, 18)
        Me.Label31.TabIndex = 74
        Me.Label31.Text = "Work Place"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label32.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label32.Location = New System.Drawing.Point(24, 29)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(68, 18)
        Me.Label32.TabIndex = 72
        Me.Label32.Text = "Profession"
        '
        'panelEnrollment
        '
        Me.panelEnrollment.BackColor = System.Drawing.Color.SlateGray
        Me.panelEnrollment.Controls.Add(Me.Panel7)
        Me.panelEnrollment.Location = New System.Drawing.Point(148, 119)
        Me.panelEnrollment.Name = "panelEnrollment"
        Me.panelEnrollment.Size = New System.Drawing.Size(641, 365)
        Me.panelEnrollment.TabIndex = 72
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7.BackColor = System.Drawing.Color.DarkGray
        Me.Panel7.Controls.Add(Me.Panel18)
        Me.Panel7.Location = New System.Drawing.Point(10, 11)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(620, 343)
        Me.Panel7.TabIndex = 101
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.LightGray
        Me.Panel18.Controls.Add(Me.Panel19)
        Me.Panel18.Controls.Add(Me.cmben_term)
        Me.Panel18.Controls.Add(Me.Label36)
        Me.Panel18.Controls.Add(Me.Label38)
        Me.Panel18.Controls.Add(Me.cmben_academicyear)
        Me.Panel18.Controls.Add(Me.txten_studNo)
        Me.Panel18.Controls.Add(Me.Label35)
        Me.Panel18.Controls.Add(Me.cmden_studNo)
        Me.Panel18.Controls.Add(Me.cmden_termcode)
        Me.Panel18.Controls.Add(Me.Label37)
        Me.Panel18.Controls.Add(Me.txten_termcode)
        Me.Panel18.Location = New System.Drawing.Point(94, 46)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(425, 250)
        Me.Panel18.TabIndex = 101
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Teal
        Me.Panel19.Controls.Add(Me.studPic)
        Me.Panel19.Location = New System.Drawing.Point(17, 36)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(145, 180)
        Me.Panel19.TabIndex = 102
        '
        'studPic
        '
        Me.studPic.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.studPic.BackColor = System.Drawing.Color.Transparent
        Me.studPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.studPic.Image = CType(resources.GetObject("studPic.Image"), System.Drawing.Image)
        Me.studPic.Location = New System.Drawing.Point(8, 9)
        Me.studPic.Name = "studPic"
        Me.studPic.Size = New System.Drawing.Size(128, 162)
        Me.studPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.studPic.TabIndex = 101
        Me.studPic.TabStop = False
        '
        'cmben_term
        '
        Me.cmben_term.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmben_term.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmben_term.ForeColor = System.Drawing.Color.Teal
        Me.cmben_term.FormattingEnabled = True
        Me.cmben_term.Items.AddRange(New Object() {"", "One", "Two", "Three"})
        Me.cmben_term.Location = New System.Drawing.Point(188, 187)
        Me.cmben_term.Name = "cmben_term"
        Me.cmben_term.Size = New System.Drawing.Size(186, 26)
        Me.cmben_term.TabIndex = 100
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label36.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label36.Location = New System.Drawing.Point(187, 167)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(37, 18)
        Me.Label36.TabIndex = 99
        Me.Label36.Text = "Term"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label38.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label38.Location = New System.Drawing.Point(187, 29)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(64, 18)
        Me.Label38.TabIndex = 68
        Me.Label38.Text = "Student #"
        '
        'cmben_academicyear
        '
        Me.cmben_academicyear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmben_academicyear.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmben_academicyear.ForeColor = System.Drawing.Color.Teal
        Me.cmben_academicyear.FormattingEnabled = True
        Me.cmben_academicyear.Items.AddRange(New Object() {"", "2015-2016", "2016-2017", "2017-2018", "2018-2019", "2019-2020", "2020-2021", "2021-2022", "2022-2023", "2023-2024", "2024-2025", "2025-2026", "2026-2027", "2027-2028", "2028-2029", "2029-2030"})
        Me.cmben_academicyear.Location = New System.Drawing.Point(188, 139)
        Me.cmben_academicyear.Name = "cmben_academicyear"
        Me.cmben_academicyear.Size = New System.Drawing.Size(186, 26)
        Me.cmben_academicyear.TabIndex = 98
        '
    End Sub


End Class
