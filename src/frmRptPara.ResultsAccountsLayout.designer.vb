Partial Class frmRptPara
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptPara))
        '
        'txten_studNo
        '
        Me.txten_studNo.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txten_studNo.Location = New System.Drawing.Point(188, 49)
        Me.txten_studNo.Name = "txten_studNo"
        Me.txten_studNo.ReadOnly = True
        Me.txten_studNo.Size = New System.Drawing.Size(186, 23)
        Me.txten_studNo.TabIndex = 69
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label35.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label35.Location = New System.Drawing.Point(187, 119)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(93, 18)
        Me.Label35.TabIndex = 97
        Me.Label35.Text = "Academic Year"
        '
        'cmden_studNo
        '
        Me.cmden_studNo.BackColor = System.Drawing.Color.Silver
        Me.cmden_studNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmden_studNo.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmden_studNo.ForeColor = System.Drawing.Color.Teal
        Me.cmden_studNo.Location = New System.Drawing.Point(378, 50)
        Me.cmden_studNo.Name = "cmden_studNo"
        Me.cmden_studNo.Size = New System.Drawing.Size(24, 22)
        Me.cmden_studNo.TabIndex = 67
        Me.cmden_studNo.UseVisualStyleBackColor = False
        '
        'cmden_termcode
        '
        Me.cmden_termcode.BackColor = System.Drawing.Color.Silver
        Me.cmden_termcode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmden_termcode.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmden_termcode.ForeColor = System.Drawing.Color.Teal
        Me.cmden_termcode.Location = New System.Drawing.Point(378, 95)
        Me.cmden_termcode.Name = "cmden_termcode"
        Me.cmden_termcode.Size = New System.Drawing.Size(24, 22)
        Me.cmden_termcode.TabIndex = 93
        Me.cmden_termcode.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label37.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label37.Location = New System.Drawing.Point(187, 74)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(70, 18)
        Me.Label37.TabIndex = 94
        Me.Label37.Text = "Term Code"
        '
        'txten_termcode
        '
        Me.txten_termcode.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txten_termcode.Location = New System.Drawing.Point(188, 94)
        Me.txten_termcode.Name = "txten_termcode"
        Me.txten_termcode.ReadOnly = True
        Me.txten_termcode.Size = New System.Drawing.Size(186, 23)
        Me.txten_termcode.TabIndex = 96
        '
        'panelResults
        '
        Me.panelResults.BackColor = System.Drawing.Color.SlateGray
        Me.panelResults.Controls.Add(Me.panelResultNoSummary)
        Me.panelResults.Controls.Add(Me.Panel5)
        Me.panelResults.Controls.Add(Me.panelResultSummary)
        Me.panelResults.Location = New System.Drawing.Point(148, 119)
        Me.panelResults.Name = "panelResults"
        Me.panelResults.Size = New System.Drawing.Size(641, 365)
        Me.panelResults.TabIndex = 73
        '
        'panelResultNoSummary
        '
        Me.panelResultNoSummary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelResultNoSummary.BackColor = System.Drawing.Color.DarkGray
        Me.panelResultNoSummary.Controls.Add(Me.lblStudentName)
        Me.panelResultNoSummary.Controls.Add(Me.lblResultCaption)
        Me.panelResultNoSummary.Location = New System.Drawing.Point(6, 6)
        Me.panelResultNoSummary.Name = "panelResultNoSummary"
        Me.panelResultNoSummary.Size = New System.Drawing.Size(629, 30)
        Me.panelResultNoSummary.TabIndex = 128
        Me.panelResultNoSummary.Visible = False
        '
        'lblStudentName
        '
        Me.lblStudentName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStudentName.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStudentName.ForeColor = System.Drawing.Color.Teal
        Me.lblStudentName.Location = New System.Drawing.Point(260, 4)
        Me.lblStudentName.Name = "lblStudentName"
        Me.lblStudentName.Size = New System.Drawing.Size(363, 21)
        Me.lblStudentName.TabIndex = 72
        Me.lblStudentName.Text = "Display Student"
        Me.lblStudentName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblResultCaption
        '
        Me.lblResultCaption.AutoSize = True
        Me.lblResultCaption.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultCaption.ForeColor = System.Drawing.Color.Maroon
        Me.lblResultCaption.Location = New System.Drawing.Point(4, 6)
        Me.lblResultCaption.Name = "lblResultCaption"
        Me.lblResultCaption.Size = New System.Drawing.Size(104, 18)
        Me.lblResultCaption.TabIndex = 71
        Me.lblResultCaption.Text = "Display Student"
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.DarkGray
        Me.Panel5.Controls.Add(Me.Panel21)
        Me.Panel5.Controls.Add(Me.Label51)
        Me.Panel5.Controls.Add(Me.Label50)
        Me.Panel5.Controls.Add(Me.txtre_sumTo)
        Me.Panel5.Controls.Add(Me.txtre_sumFrom)
        Me.Panel5.Controls.Add(Me.cmdre_headteacherremarks)
        Me.Panel5.Controls.Add(Me.Label43)
        Me.Panel5.Controls.Add(Me.Label42)
        Me.Panel5.Controls.Add(Me.cmbre_aggregate)
        Me.Panel5.Controls.Add(Me.txtre_headteacherremark)
        Me.Panel5.Controls.Add(Me.Label41)
        Me.Panel5.Controls.Add(Me.txtre_attitude)
        Me.Panel5.Controls.Add(Me.cmbre_position)
        Me.Panel5.Controls.Add(Me.Label46)
        Me.Panel5.Controls.Add(Me.Label39)
        Me.Panel5.Controls.Add(Me.cmdre_attitude)
        Me.Panel5.Controls.Add(Me.cmbre_promoted)
        Me.Panel5.Controls.Add(Me.cmdre_teacherremarks)
        Me.Panel5.Controls.Add(Me.Label40)
        Me.Panel5.Controls.Add(Me.Label45)
        Me.Panel5.Controls.Add(Me.cmdre_termcode)
        Me.Panel5.Controls.Add(Me.txtre_teacherremark)
        Me.Panel5.Controls.Add(Me.txtre_termcode)
        Me.Panel5.Controls.Add(Me.txtre_conduct)
        Me.Panel5.Controls.Add(Me.Label48)
        Me.Panel5.Controls.Add(Me.Label47)
        Me.Panel5.Controls.Add(Me.cmdre_StudNo)
        Me.Panel5.Controls.Add(Me.cmdre_conduct)
        Me.Panel5.Controls.Add(Me.txtre_StudNo)
        Me.Panel5.Controls.Add(Me.cmdre_interest)
        Me.Panel5.Controls.Add(Me.Label49)
        Me.Panel5.Controls.Add(Me.Label44)
        Me.Panel5.Controls.Add(Me.txtre_interest)
        Me.Panel5.Location = New System.Drawing.Point(6, 43)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(629, 318)
        Me.Panel5.TabIndex = 128
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Teal
        Me.Panel21.Controls.Add(Me.pic__stud)
        Me.Panel21.Location = New System.Drawing.Point(243, 26)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(80, 92)
        Me.Panel21.TabIndex = 145
        '
        'pic__stud
        '
        Me.pic__stud.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pic__stud.BackColor = System.Drawing.Color.Transparent
        Me.pic__stud.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic__stud.Image = CType(resources.GetObject("pic__stud.Image"), System.Drawing.Image)
        Me.pic__stud.Location = New System.Drawing.Point(5, 5)
        Me.pic__stud.Name = "pic__stud"
        Me.pic__stud.Size = New System.Drawing.Size(70, 82)
        Me.pic__stud.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic__stud.TabIndex = 101
        Me.pic__stud.TabStop = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label51.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label51.Location = New System.Drawing.Point(64, 270)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(21, 18)
        Me.Label51.TabIndex = 123
        Me.Label51.Text = "To"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label50.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label50.Location = New System.Drawing.Point(47, 236)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(38, 18)
        Me.Label50.TabIndex = 122
        Me.Label50.Text = "From"
        '
        'txtre_sumTo
        '
        Me.txtre_sumTo.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtre_sumTo.Location = New System.Drawing.Point(89, 268)
        Me.txtre_sumTo.Name = "txtre_sumTo"
        Me.txtre_sumTo.Size = New System.Drawing.Size(71, 23)
        Me.txtre_sumTo.TabIndex = 121
        '
        'txtre_sumFrom
        '
        Me.txtre_sumFrom.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtre_sumFrom.Location = New System.Drawing.Point(89, 234)
        Me.txtre_sumFrom.Name = "txtre_sumFrom"
        Me.txtre_sumFrom.Size = New System.Drawing.Size(71, 23)
        Me.txtre_sumFrom.TabIndex = 105
        '
        'cmdre_headteacherremarks
        '
        Me.cmdre_headteacherremarks.BackColor = System.Drawing.Color.DarkGray
        Me.cmdre_headteacherremarks.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmdre_headteacherremarks.Location = New System.Drawing.Point(584, 230)
        Me.cmdre_headteacherremarks.Name = "cmdre_headteacherremarks"
        Me.cmdre_headteacherremarks.Size = New System.Drawing.Size(26, 26)
        Me.cmdre_headteacherremarks.TabIndex = 118
        Me.cmdre_headteacherremarks.UseVisualStyleBackColor = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label43.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label43.Location = New System.Drawing.Point(87, 205)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(65, 18)
        Me.Label43.TabIndex = 104
        Me.Label43.Text = "Sum Total"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label42.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label42.Location = New System.Drawing.Point(347, 28)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(56, 18)
        Me.Label42.TabIndex = 107
        Me.Label42.Text = "Attitude"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbre_aggregate
        '
        Me.cmbre_aggregate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbre_aggregate.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmbre_aggregate.ForeColor = System.Drawing.Color.Teal
        Me.cmbre_aggregate.FormattingEnabled = True
        Me.cmbre_aggregate.Items.AddRange(New Object() {"", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54"})
        Me.cmbre_aggregate.Location = New System.Drawing.Point(89, 168)
        Me.cmbre_aggregate.Name = "cmbre_aggregate"
        Me.cmbre_aggregate.Size = New System.Drawing.Size(71, 26)
        Me.cmbre_aggregate.TabIndex = 102
        '
        'txtre_headteacherremark
        '
        Me.txtre_headteacherremark.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtre_headteacherremark.Location = New System.Drawing.Point(404, 230)
        Me.txtre_headteacherremark.Multiline = True
        Me.txtre_headteacherremark.Name = "txtre_headteacherremark"
        Me.txtre_headteacherremark.Size = New System.Drawing.Size(179, 62)
        Me.txtre_headteacherremark.TabIndex = 120
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label41.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label41.Location = New System.Drawing.Point(17, 172)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(68, 18)
        Me.Label41.TabIndex = 101
        Me.Label41.Text = "Aggregate"
        '
        'txtre_attitude
        '
        Me.txtre_attitude.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtre_attitude.Location = New System.Drawing.Point(404, 25)
        Me.txtre_attitude.Name = "txtre_attitude"
        Me.txtre_attitude.Size = New System.Drawing.Size(179, 23)
        Me.txtre_attitude.TabIndex = 108
        '
        'cmbre_position
        '
        Me.cmbre_position.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbre_position.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmbre_position.ForeColor = System.Drawing.Color.Teal
        Me.cmbre_position.FormattingEnabled = True
        Me.cmbre_position.Items.AddRange(New Object() {"", "1st", "2nd", "3rd", "4th", "5th", "6th", "7th", "8th", "9th", "10th", "11th", "12th", "13th", "14th", "15th", "16th", "17th", "18th", "19th", "20th", "21st", "22nd", "23rd", "24th", "25th", "26th", "27th", "28th", "29th", "30th", "31st", "32nd", "33rd", "34th", "35th", "36th", "37th", "38th", "39th", "40th", "41st", "42nd", "43rd", "44th", "45th", "46th", "47th", "48th", "49th", "50th", "51st", "52nd", "53rd", "54th", "55th", "56th", "57th", "58th", "59th", "60th", "61st", "62nd", "63rd", "64th", "65th", "66th", "67th", "68th", "69th", "70th", "71st", "72nd", "73rd", "74th", "75th", "76th", "77th", "78th", "79th", "80th", "81st", "82nd", "83rd", "84th", "85th", "86th", "87th", "88th", "89th", "90th", "91st", "92nd", "93rd", "94th", "95th", "96th", "97th", "98th", "99th", "100th"})
        Me.cmbre_position.Location = New System.Drawing.Point(89, 131)
        Me.cmbre_position.Name = "cmbre_position"
        Me.cmbre_position.Size = New System.Drawing.Size(71, 26)
        Me.cmbre_position.TabIndex = 100
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label46.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label46.Location = New System.Drawing.Point(300, 230)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(103, 44)
        Me.Label46.TabIndex = 119
        Me.Label46.Text = "Head Teacher Remarks"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label39.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label39.Location = New System.Drawing.Point(31, 135)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(54, 18)
        Me.Label39.TabIndex = 99
        Me.Label39.Text = "Position"
        '
        'cmdre_attitude
        '
        Me.cmdre_attitude.BackColor = System.Drawing.Color.DarkGray
        Me.cmdre_attitude.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmdre_attitude.Location = New System.Drawing.Point(584, 24)
        Me.cmdre_attitude.Name = "cmdre_attitude"
        Me.cmdre_attitude.Size = New System.Drawing.Size(26, 26)
        Me.cmdre_attitude.TabIndex = 106
        Me.cmdre_attitude.UseVisualStyleBackColor = False
        '
        'cmbre_promoted
        '
        Me.cmbre_promoted.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbre_promoted.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmbre_promoted.ForeColor = System.Drawing.Color.Teal
        Me.cmbre_promoted.FormattingEnabled = True
        Me.cmbre_promoted.Items.AddRange(New Object() {"", "Promoted", "Repeated", "Demoted", "Pending", "Terminal", "Discretion"})
        Me.cmbre_promoted.Location = New System.Drawing.Point(89, 94)
        Me.cmbre_promoted.Name = "cmbre_promoted"
        Me.cmbre_promoted.Size = New System.Drawing.Size(121, 26)
        Me.cmbre_promoted.TabIndex = 98
        '
        'cmdre_teacherremarks
        '
        Me.cmdre_teacherremarks.BackColor = System.Drawing.Color.DarkGray
        Me.cmdre_teacherremarks.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmdre_teacherremarks.Location = New System.Drawing.Point(584, 152)
        Me.cmdre_teacherremarks.Name = "cmdre_teacherremarks"
        Me.cmdre_teacherremarks.Size = New System.Drawing.Size(26, 26)
        Me.cmdre_teacherremarks.TabIndex = 115
        Me.cmdre_teacherremarks.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label40.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label40.Location = New System.Drawing.Point(17, 98)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(68, 18)
        Me.Label40.TabIndex = 97
        Me.Label40.Text = "Promoted?"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label45.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label45.Location = New System.Drawing.Point(348, 66)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(55, 18)
        Me.Label45.TabIndex = 110
        Me.Label45.Text = "Conduct"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdre_termcode
        '
        Me.cmdre_termcode.BackColor = System.Drawing.Color.DarkGray
        Me.cmdre_termcode.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmdre_termcode.Location = New System.Drawing.Point(210, 58)
        Me.cmdre_termcode.Name = "cmdre_termcode"
        Me.cmdre_termcode.Size = New System.Drawing.Size(26, 26)
        Me.cmdre_termcode.TabIndex = 93
        Me.cmdre_termcode.UseVisualStyleBackColor = False
        '
        'txtre_teacherremark
        '
        Me.txtre_teacherremark.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtre_teacherremark.Location = New System.Drawing.Point(404, 152)
        Me.txtre_teacherremark.Multiline = True
        Me.txtre_teacherremark.Name = "txtre_teacherremark"
        Me.txtre_teacherremark.Size = New System.Drawing.Size(179, 62)
        Me.txtre_teacherremark.TabIndex = 117
        '
        'txtre_termcode
        '
        Me.txtre_termcode.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtre_termcode.Location = New System.Drawing.Point(89, 60)
        Me.txtre_termcode.Name = "txtre_termcode"
        Me.txtre_termcode.ReadOnly = True
        Me.txtre_termcode.Size = New System.Drawing.Size(121, 23)
        Me.txtre_termcode.TabIndex = 96
        '
        'txtre_conduct
        '
        Me.txtre_conduct.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtre_conduct.Location = New System.Drawing.Point(404, 64)
        Me.txtre_conduct.Name = "txtre_conduct"
        Me.txtre_conduct.Size = New System.Drawing.Size(179, 23)
        Me.txtre_conduct.TabIndex = 111
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label48.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label48.Location = New System.Drawing.Point(15, 62)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(70, 18)
        Me.Label48.TabIndex = 94
        Me.Label48.Text = "Term Code"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label47.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label47.Location = New System.Drawing.Point(329, 152)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(74, 45)
        Me.Label47.TabIndex = 116
        Me.Label47.Text = "Teacher Remarks"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdre_StudNo
        '
        Me.cmdre_StudNo.BackColor = System.Drawing.Color.DarkGray
        Me.cmdre_StudNo.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmdre_StudNo.Location = New System.Drawing.Point(210, 24)
        Me.cmdre_StudNo.Name = "cmdre_StudNo"
        Me.cmdre_StudNo.Size = New System.Drawing.Size(26, 26)
        Me.cmdre_StudNo.TabIndex = 67
        Me.cmdre_StudNo.UseVisualStyleBackColor = False
        '
        'cmdre_conduct
        '
        Me.cmdre_conduct.BackColor = System.Drawing.Color.DarkGray
        Me.cmdre_conduct.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmdre_conduct.Location = New System.Drawing.Point(584, 62)
        Me.cmdre_conduct.Name = "cmdre_conduct"
        Me.cmdre_conduct.Size = New System.Drawing.Size(26, 26)
        Me.cmdre_conduct.TabIndex = 109
        Me.cmdre_conduct.UseVisualStyleBackColor = False
        '
        'txtre_StudNo
        '
        Me.txtre_StudNo.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtre_StudNo.Location = New System.Drawing.Point(89, 26)
        Me.txtre_StudNo.Name = "txtre_StudNo"
        Me.txtre_StudNo.ReadOnly = True
        Me.txtre_StudNo.Size = New System.Drawing.Size(121, 23)
        Me.txtre_StudNo.TabIndex = 69
        '
        'cmdre_interest
        '
        Me.cmdre_interest.BackColor = System.Drawing.Color.DarkGray
        Me.cmdre_interest.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmdre_interest.Location = New System.Drawing.Point(584, 101)
        Me.cmdre_interest.Name = "cmdre_interest"
        Me.cmdre_interest.Size = New System.Drawing.Size(26, 26)
        Me.cmdre_interest.TabIndex = 112
        Me.cmdre_interest.UseVisualStyleBackColor = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label49.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label49.Location = New System.Drawing.Point(21, 28)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(64, 18)
        Me.Label49.TabIndex = 68
        Me.Label49.Text = "Student #"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label44.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label44.Location = New System.Drawing.Point(349, 105)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(54, 18)
        Me.Label44.TabIndex = 113
        Me.Label44.Text = "Interest"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtre_interest
        '
        Me.txtre_interest.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtre_interest.Location = New System.Drawing.Point(404, 103)
        Me.txtre_interest.Name = "txtre_interest"
        Me.txtre_interest.Size = New System.Drawing.Size(179, 23)
        Me.txtre_interest.TabIndex = 114
        '
        'panelResultSummary
        '
        Me.panelResultSummary.BackColor = System.Drawing.Color.Silver
        Me.panelResultSummary.Controls.Add(Me.Label53)
        Me.panelResultSummary.Controls.Add(Me.Label52)
        Me.panelResultSummary.Controls.Add(Me.rdEnrollmentIDNumbers)
        Me.panelResultSummary.Controls.Add(Me.rdIDNumbers)
        Me.panelResultSummary.Controls.Add(Me.rdNames)
        Me.panelResultSummary.Location = New System.Drawing.Point(6, 6)
        Me.panelResultSummary.Name = "panelResultSummary"
        Me.panelResultSummary.Size = New System.Drawing.Size(629, 30)
        Me.panelResultSummary.TabIndex = 127
        Me.panelResultSummary.Visible = False
        '
        'Label53
        '
        Me.Label53.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label53.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label53.Location = New System.Drawing.Point(447, 6)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(178, 18)
        Me.Label53.TabIndex = 127
        Me.Label53.Text = "On Terminal Summary Report"
        '
        'Label52
        '
        Me.Label52.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label52.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label52.Location = New System.Drawing.Point(4, 6)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(98, 18)
        Me.Label52.TabIndex = 71
        Me.Label52.Text = "Display Student"
        '
        'rdEnrollmentIDNumbers
        '
        Me.rdEnrollmentIDNumbers.AutoSize = True
        Me.rdEnrollmentIDNumbers.Location = New System.Drawing.Point(288, 5)
        Me.rdEnrollmentIDNumbers.Name = "rdEnrollmentIDNumbers"
        Me.rdEnrollmentIDNumbers.Size = New System.Drawing.Size(158, 20)
        Me.rdEnrollmentIDNumbers.TabIndex = 126
        Me.rdEnrollmentIDNumbers.Text = "Enrollment ID Numbers"
        Me.rdEnrollmentIDNumbers.UseVisualStyleBackColor = True
        '
        'rdIDNumbers
        '
        Me.rdIDNumbers.AutoSize = True
        Me.rdIDNumbers.Location = New System.Drawing.Point(187, 5)
        Me.rdIDNumbers.Name = "rdIDNumbers"
        Me.rdIDNumbers.Size = New System.Drawing.Size(93, 20)
        Me.rdIDNumbers.TabIndex = 125
        Me.rdIDNumbers.Text = "ID Numbers"
        Me.rdIDNumbers.UseVisualStyleBackColor = True
        '
        'rdNames
        '
        Me.rdNames.AutoSize = True
        Me.rdNames.Checked = True
        Me.rdNames.Location = New System.Drawing.Point(114, 5)
        Me.rdNames.Name = "rdNames"
        Me.rdNames.Size = New System.Drawing.Size(65, 20)
        Me.rdNames.TabIndex = 124
        Me.rdNames.TabStop = True
        Me.rdNames.Text = "Names"
        Me.rdNames.UseVisualStyleBackColor = True
        '
        'panel_Accounts
        '
        Me.panel_Accounts.BackColor = System.Drawing.Color.DarkGray
        Me.panel_Accounts.Controls.Add(Me.Panel9)
        Me.panel_Accounts.Location = New System.Drawing.Point(148, 119)
        Me.panel_Accounts.Name = "panel_Accounts"
        Me.panel_Accounts.Size = New System.Drawing.Size(641, 365)
        Me.panel_Accounts.TabIndex = 102
        '
        'Panel9
        '
        Me.Panel9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel9.BackColor = System.Drawing.Color.Silver
        Me.Panel9.Controls.Add(Me.Panel13)
        Me.Panel9.Controls.Add(Me.Panel12)
        Me.Panel9.Controls.Add(Me.Panel11)
        Me.Panel9.Location = New System.Drawing.Point(12, 12)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(615, 340)
        Me.Panel9.TabIndex = 101
        '
        'Panel13
        '
        Me.Panel13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel13.BackColor = System.Drawing.Color.DarkGray
        Me.Panel13.Controls.Add(Me.lblBaseAccountID)
        Me.Panel13.Controls.Add(Me.cmbBaseAccount)
        Me.Panel13.Controls.Add(Me.Label61)
        Me.Panel13.Location = New System.Drawing.Point(24, 187)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(564, 131)
        Me.Panel13.TabIndex = 135
        '
        'lblBaseAccountID
        '
        Me.lblBaseAccountID.AutoSize = True
        Me.lblBaseAccountID.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseAccountID.ForeColor = System.Drawing.Color.Firebrick
        Me.lblBaseAccountID.Location = New System.Drawing.Point(352, 67)
        Me.lblBaseAccountID.Name = "lblBaseAccountID"
        Me.lblBaseAccountID.Size = New System.Drawing.Size(71, 18)
        Me.lblBaseAccountID.TabIndex = 131
        Me.lblBaseAccountID.Text = "Description"
        '
        'cmbBaseAccount
        '
        Me.cmbBaseAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBaseAccount.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmbBaseAccount.FormattingEnabled = True
        Me.cmbBaseAccount.Items.AddRange(New Object() {"", "Asset", "Liability", "Equity"})
        Me.cmbBaseAccount.Location = New System.Drawing.Point(187, 63)
        Me.cmbBaseAccount.Name = "cmbBaseAccount"
        Me.cmbBaseAccount.Size = New System.Drawing.Size(163, 26)
        Me.cmbBaseAccount.TabIndex = 129
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label61.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label61.Location = New System.Drawing.Point(185, 41)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(84, 18)
        Me.Label61.TabIndex = 130
        Me.Label61.Text = "Base Account"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.DarkGray
        Me.Panel12.Controls.Add(Me.Label62)
        Me.Panel12.Controls.Add(Me.cmdSelectAccount)
        Me.Panel12.Controls.Add(Me.Label59)
        Me.Panel12.Controls.Add(Me.Label60)
        Me.Panel12.Controls.Add(Me.txtAccountName)
        Me.Panel12.Controls.Add(Me.txtAccountID)
        Me.Panel12.Location = New System.Drawing.Point(378, 22)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(210, 144)
        Me.Panel12.TabIndex = 134
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label62.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label62.Location = New System.Drawing.Point(9, 18)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(54, 18)
        Me.Label62.TabIndex = 132
        Me.Label62.Text = "Account"
        '
        'cmdSelectAccount
        '
        Me.cmdSelectAccount.BackColor = System.Drawing.Color.DarkGray
        Me.cmdSelectAccount.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmdSelectAccount.Location = New System.Drawing.Point(99, 38)
        Me.cmdSelectAccount.Name = "cmdSelectAccount"
        Me.cmdSelectAccount.Size = New System.Drawing.Size(24, 25)
        Me.cmdSelectAccount.TabIndex = 128
        Me.ToolTipRpt.SetToolTip(Me.cmdSelectAccount, "Click to select account")
        Me.cmdSelectAccount.UseVisualStyleBackColor = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Firebrick
        Me.Label59.Location = New System.Drawing.Point(117, 113)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(80, 16)
        Me.Label59.TabIndex = 127
        Me.Label59.Text = "Account Name"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Firebrick
        Me.Label60.Location = New System.Drawing.Point(68, 65)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(33, 16)
        Me.Label60.TabIndex = 126
        Me.Label60.Text = "Code"
        '
        'txtAccountName
        '
        Me.txtAccountName.Enabled = False
        Me.txtAccountName.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtAccountName.Location = New System.Drawing.Point(11, 89)
        Me.txtAccountName.MaxLength = 50
        Me.txtAccountName.Name = "txtAccountName"
        Me.txtAccountName.ReadOnly = True
        Me.txtAccountName.Size = New System.Drawing.Size(186, 23)
        Me.txtAccountName.TabIndex = 125
        '
        'txtAccountID
        '
        Me.txtAccountID.Enabled = False
        Me.txtAccountID.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtAccountID.Location = New System.Drawing.Point(11, 39)
        Me.txtAccountID.MaxLength = 10
        Me.txtAccountID.Name = "txtAccountID"
        Me.txtAccountID.ReadOnly = True
        Me.txtAccountID.Size = New System.Drawing.Size(88, 23)
        Me.txtAccountID.TabIndex = 124
        Me.ToolTipRpt.SetToolTip(Me.txtAccountID, "Leave it to bring all accounts" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ot" & _
                "herwise click on the button besides it to look up for an account")
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.DarkGray
        Me.Panel11.Controls.Add(Me.Panel22)
        Me.Panel11.Controls.Add(Me.Label56)
        Me.Panel11.Controls.Add(Me.txtacc_studentID)
        Me.Panel11.Controls.Add(Me.cmdaccStudent)
        Me.Panel11.Controls.Add(Me.cmdaccTermCode)
        Me.Panel11.Controls.Add(Me.Label58)
        Me.Panel11.Controls.Add(Me.txtacc_TermCode)
        Me.Panel11.Location = New System.Drawing.Point(24, 22)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(335, 144)
        Me.Panel11.TabIndex = 133
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Teal
        Me.Panel22.Controls.Add(Me.pic_ssstu)
        Me.Panel22.Location = New System.Drawing.Point(231, 26)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(78, 92)
        Me.Panel22.TabIndex = 146
        '
        'pic_ssstu
        '
        Me.pic_ssstu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pic_ssstu.BackColor = System.Drawing.Color.Transparent
        Me.pic_ssstu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_ssstu.Image = CType(resources.GetObject("pic_ssstu.Image"), System.Drawing.Image)
        Me.pic_ssstu.Location = New System.Drawing.Point(5, 5)
        Me.pic_ssstu.Name = "pic_ssstu"
        Me.pic_ssstu.Size = New System.Drawing.Size(68, 82)
        Me.pic_ssstu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_ssstu.TabIndex = 101
        Me.pic_ssstu.TabStop = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label56.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label56.Location = New System.Drawing.Point(42, 18)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(64, 18)
        Me.Label56.TabIndex = 68
        Me.Label56.Text = "Student #"
        '
        'txtacc_studentID
        '
        Me.txtacc_studentID.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtacc_studentID.Location = New System.Drawing.Point(44, 39)
        Me.txtacc_studentID.Name = "txtacc_studentID"
        Me.txtacc_studentID.ReadOnly = True
        Me.txtacc_studentID.Size = New System.Drawing.Size(140, 23)
        Me.txtacc_studentID.TabIndex = 69
        '
        'cmdaccStudent
        '
        Me.cmdaccStudent.BackColor = System.Drawing.Color.DarkGray
        Me.cmdaccStudent.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmdaccStudent.Location = New System.Drawing.Point(185, 38)
        Me.cmdaccStudent.Name = "cmdaccStudent"
        Me.cmdaccStudent.Size = New System.Drawing.Size(24, 25)
        Me.cmdaccStudent.TabIndex = 67
        Me.ToolTipRpt.SetToolTip(Me.cmdaccStudent, "Select Student")
        Me.cmdaccStudent.UseVisualStyleBackColor = False
        '
        'cmdaccTermCode
        '
        Me.cmdaccTermCode.BackColor = System.Drawing.Color.DarkGray
        Me.cmdaccTermCode.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.cmdaccTermCode.Location = New System.Drawing.Point(185, 88)
        Me.cmdaccTermCode.Name = "cmdaccTermCode"
        Me.cmdaccTermCode.Size = New System.Drawing.Size(24, 25)
        Me.cmdaccTermCode.TabIndex = 93
        Me.ToolTipRpt.SetToolTip(Me.cmdaccTermCode, "Select Term Code")
        Me.cmdaccTermCode.UseVisualStyleBackColor = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.Label58.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label58.Location = New System.Drawing.Point(42, 68)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(70, 18)
        Me.Label58.TabIndex = 94
        Me.Label58.Text = "Term Code"
        '
        'txtacc_TermCode
        '
        Me.txtacc_TermCode.Font = New System.Drawing.Font("Trebuchet MS", 9.75!)
        Me.txtacc_TermCode.Location = New System.Drawing.Point(44, 89)
        Me.txtacc_TermCode.Name = "txtacc_TermCode"
        Me.txtacc_TermCode.ReadOnly = True
        Me.txtacc_TermCode.Size = New System.Drawing.Size(140, 23)
        Me.txtacc_TermCode.TabIndex = 96
        '
        'panelEmployee
        '
        Me.panelEmployee.BackColor = System.Drawing.Color.DarkGray
        Me.panelEmployee.Controls.Add(Me.Panel15)
        Me.panelEmployee.Location = New System.Drawing.Point(148, 119)
        Me.panelEmployee.Name = "panelEmployee"
        Me.panelEmployee.Size = New System.Drawing.Size(641, 365)
        Me.panelEmployee.TabIndex = 103
        '
        'Panel15
        '
        Me.Panel15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel15.BackColor = System.Drawing.Color.Silver
        Me.Panel15.Controls.Add(Me.Panel17)
        Me.Panel15.Controls.Add(Me.Panel16)
        Me.Panel15.Controls.Add(Me.Panel14)
        Me.Panel15.Location = New System.Drawing.Point(12, 12)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(615, 340)
        Me.Panel15.TabIndex = 101
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.LightGray
        Me.Panel17.Controls.Add(Me.cmdSuburb)
        Me.Panel17.Controls.Add(Me.Label79)
        Me.Panel17.Controls.Add(Me.cmbSuburb)
        Me.Panel17.Controls.Add(Me.Label80)
        Me.Panel17.Controls.Add(Me.cmbNationality)
        Me.Panel17.Controls.Add(Me.cmdLookupNationality)
        Me.Panel17.Controls.Add(Me.sds)
        Me.Panel17.Controls.Add(Me.chkLocked)
        Me.Panel17.Controls.Add(Me.cmdEmpType)
        Me.Panel17.Controls.Add(Me.cmbEmpType)
        Me.Panel17.Controls.Add(Me.cmdInterest)
        Me.Panel17.Controls.Add(Me.cmdReligion)
        Me.Panel17.Controls.Add(Me.cmbInterest)
        Me.Panel17.Controls.Add(Me.Label64)
        Me.Panel17.Controls.Add(Me.cmbReligion)
        Me.Panel17.Controls.Add(Me.Label66)
        Me.Panel17.Controls.Add(Me.cmdMaritalStatus)
        Me.Panel17.Controls.Add(Me.cmbMaritalStatus)
        Me.Panel17.Controls.Add(Me.Label68)
        Me.Panel17.Controls.Add(Me.Label69)
        Me.Panel17.Controls.Add(Me.cmbEduLevel)
        Me.Panel17.Controls.Add(Me.cmbGender)
        Me.Panel17.Controls.Add(Me.Label70)
        Me.Panel17.Location = New System.Drawing.Point(7, 8)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(424, 229)
        Me.Panel17.TabIndex = 236
        '
        'cmdSuburb
        '
        Me.cmdSuburb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSuburb.BackColor = System.Drawing.Color.Silver
        Me.cmdSuburb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSuburb.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSuburb.ForeColor = System.Drawing.Color.Teal
        Me.cmdSuburb.Location = New System.Drawing.Point(378, 193)
        Me.cmdSuburb.Name = "cmdSuburb"
        Me.cmdSuburb.Size = New System.Drawing.Size(24, 20)
        Me.cmdSuburb.TabIndex = 233
        Me.cmdSuburb.UseVisualStyleBackColor = False
        '
        'Label79
        '
        Me.Label79.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label79.ForeColor = System.Drawing.Color.Teal
        Me.Label79.Location = New System.Drawing.Point(202, 176)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(49, 16)
        Me.Label79.TabIndex = 235
        Me.Label79.Text = "Suburb"
        '
        'cmbSuburb
        '
        Me.cmbSuburb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSuburb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSuburb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSuburb.ForeColor = System.Drawing.Color.Teal
        Me.cmbSuburb.FormattingEnabled = True
        Me.cmbSuburb.Location = New System.Drawing.Point(204, 192)
        Me.cmbSuburb.Name = "cmbSuburb"
        Me.cmbSuburb.Size = New System.Drawing.Size(172, 22)
        Me.cmbSuburb.TabIndex = 232
        '
        'Label80
        '
        Me.Label80.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label80.ForeColor = System.Drawing.Color.Teal
        Me.Label80.Location = New System.Drawing.Point(202, 138)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(67, 16)
        Me.Label80.TabIndex = 234
        Me.Label80.Text = "Nationality"
        '
        'cmbNationality
        '
        Me.cmbNationality.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbNationality.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNationality.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbNationality.ForeColor = System.Drawing.Color.Teal
        Me.cmbNationality.FormattingEnabled = True
        Me.cmbNationality.Location = New System.Drawing.Point(204, 154)
        Me.cmbNationality.Name = "cmbNationality"
        Me.cmbNationality.Size = New System.Drawing.Size(172, 22)
        Me.cmbNationality.TabIndex = 230
        '
        'cmdLookupNationality
        '
        Me.cmdLookupNationality.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLookupNationality.BackColor = System.Drawing.Color.Silver
        Me.cmdLookupNationality.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLookupNationality.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLookupNationality.ForeColor = System.Drawing.Color.Teal
        Me.cmdLookupNationality.Location = New System.Drawing.Point(378, 155)
        Me.cmdLookupNationality.Name = "cmdLookupNationality"
        Me.cmdLookupNationality.Size = New System.Drawing.Size(24, 20)
        Me.cmdLookupNationality.TabIndex = 231
        Me.cmdLookupNationality.UseVisualStyleBackColor = False
        '
        'sds
        '
        Me.sds.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sds.AutoSize = True
        Me.sds.ForeColor = System.Drawing.Color.Teal
        Me.sds.Location = New System.Drawing.Point(16, 175)
        Me.sds.Name = "sds"
        Me.sds.Size = New System.Drawing.Size(95, 16)
        Me.sds.TabIndex = 212
        Me.sds.Text = "Employee Type"
        '
        'chkLocked
        '
        Me.chkLocked.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkLocked.AutoSize = True
        Me.chkLocked.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkLocked.ForeColor = System.Drawing.Color.Teal
        Me.chkLocked.Location = New System.Drawing.Point(312, 17)
        Me.chkLocked.Name = "chkLocked"
        Me.chkLocked.Size = New System.Drawing.Size(66, 20)
        Me.chkLocked.TabIndex = 198
        Me.chkLocked.Text = "Locked"
        Me.chkLocked.UseVisualStyleBackColor = True
        '
        'cmdEmpType
        '
        Me.cmdEmpType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdEmpType.BackColor = System.Drawing.Color.Silver
        Me.cmdEmpType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEmpType.ForeColor = System.Drawing.Color.Teal
        Me.cmdEmpType.Location = New System.Drawing.Point(164, 194)
        Me.cmdEmpType.Name = "cmdEmpType"
        Me.cmdEmpType.Size = New System.Drawing.Size(23, 20)
        Me.cmdEmpType.TabIndex = 213
        Me.cmdEmpType.UseVisualStyleBackColor = False
        '
        'cmbEmpType
        '
        Me.cmbEmpType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbEmpType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEmpType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEmpType.ForeColor = System.Drawing.Color.Teal
        Me.cmbEmpType.FormattingEnabled = True
        Me.cmbEmpType.Location = New System.Drawing.Point(17, 193)
        Me.cmbEmpType.Name = "cmbEmpType"
        Me.cmbEmpType.Size = New System.Drawing.Size(145, 22)
        Me.cmbEmpType.TabIndex = 211
        '
        'cmdInterest
        '
        Me.cmdInterest.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdInterest.BackColor = System.Drawing.Color.Silver
    End Sub

End Class
