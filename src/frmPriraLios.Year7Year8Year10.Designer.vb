Partial Class frmPriraLios
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeYear7Year8Year10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPriraLios))
        '
        'lstFavsubs7
        '
        Me.lstFavsubs7.Name = "lstFavsubs7"
        Me.lstFavsubs7.Size = New System.Drawing.Size(241, 60)
        Me.lstFavsubs7.TabIndex = 90
        '
        'txtQualities7
        '
        Me.txtQualities7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQualities7.Location = New System.Drawing.Point(25, 242)
        Me.txtQualities7.Multiline = True
        Me.txtQualities7.Name = "txtQualities7"
        Me.txtQualities7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQualities7.Size = New System.Drawing.Size(244, 71)
        Me.txtQualities7.TabIndex = 88
        '
        'txtIdeas7
        '
        Me.txtIdeas7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdeas7.Location = New System.Drawing.Point(187, 342)
        Me.txtIdeas7.Multiline = True
        Me.txtIdeas7.Name = "txtIdeas7"
        Me.txtIdeas7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIdeas7.Size = New System.Drawing.Size(357, 69)
        Me.txtIdeas7.TabIndex = 87
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(283, 225)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 16)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "Values" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(22, 222)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(141, 16)
        Me.Label19.TabIndex = 85
        Me.Label19.Text = "Qualities and Strengths" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(293, 111)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(85, 16)
        Me.Label20.TabIndex = 84
        Me.Label20.Text = "Best Subjects" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(22, 116)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(114, 16)
        Me.Label25.TabIndex = 83
        Me.Label25.Text = "Favourite Subjects" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(20, 342)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(157, 32)
        Me.Label26.TabIndex = 82
        Me.Label26.Text = "Ideas and Thoughts about" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "possible career paths" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lstInterests7
        '
        Me.lstInterests7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstInterests7.FormattingEnabled = True
        Me.lstInterests7.ItemHeight = 14
        Me.lstInterests7.Location = New System.Drawing.Point(22, 39)
        Me.lstInterests7.Name = "lstInterests7"
        Me.lstInterests7.Size = New System.Drawing.Size(244, 60)
        Me.lstInterests7.TabIndex = 81
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(19, 15)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(58, 16)
        Me.Label27.TabIndex = 80
        Me.Label27.Text = "Interests" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage26
        '
        Me.TabPage26.Controls.Add(Me.TableLayoutPanel13)
        Me.TabPage26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage26.Location = New System.Drawing.Point(4, 31)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage26.Size = New System.Drawing.Size(579, 512)
        Me.TabPage26.TabIndex = 1
        Me.TabPage26.Text = "Achievements and Goals Action Plan"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 1
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.Panel34, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Panel35, 0, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.grdAchievements7, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.grdGoals7, 0, 3)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 4
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(573, 506)
        Me.TableLayoutPanel13.TabIndex = 0
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.Label28)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel34.Location = New System.Drawing.Point(0, 0)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(573, 30)
        Me.Panel34.TabIndex = 0
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(147, 16)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "Year 7 Achievements"
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.Label29)
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel35.Location = New System.Drawing.Point(0, 253)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(573, 30)
        Me.Panel35.TabIndex = 1
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(166, 16)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "Year 7 Goals Action Plan"
        '
        'grdAchievements7
        '
        Me.grdAchievements7.CheckedImage = CType(resources.GetObject("grdAchievements7.CheckedImage"), System.Drawing.Bitmap)
        Me.grdAchievements7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdAchievements7.Location = New System.Drawing.Point(3, 33)
        Me.grdAchievements7.Name = "grdAchievements7"
        Me.grdAchievements7.Size = New System.Drawing.Size(567, 217)
        Me.grdAchievements7.TabIndex = 2
        Me.grdAchievements7.UncheckedImage = CType(resources.GetObject("grdAchievements7.UncheckedImage"), System.Drawing.Bitmap)
        '
        'grdGoals7
        '
        Me.grdGoals7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grdGoals7.CheckedImage = CType(resources.GetObject("grdGoals7.CheckedImage"), System.Drawing.Bitmap)
        Me.grdGoals7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdGoals7.Location = New System.Drawing.Point(3, 286)
        Me.grdGoals7.Name = "grdGoals7"
        Me.grdGoals7.Size = New System.Drawing.Size(567, 217)
        Me.grdGoals7.TabIndex = 3
        Me.grdGoals7.UncheckedImage = CType(resources.GetObject("grdGoals7.UncheckedImage"), System.Drawing.Bitmap)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel14)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(593, 623)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Year 8"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 1
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.Panel36, 0, 1)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 3
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(587, 617)
        Me.TableLayoutPanel14.TabIndex = 2
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.TabControl7)
        Me.Panel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel36.Location = New System.Drawing.Point(0, 20)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(587, 547)
        Me.Panel36.TabIndex = 0
        '
        'TabControl7
        '
        Me.TabControl7.Controls.Add(Me.TabPage27)
        Me.TabControl7.Controls.Add(Me.TabPage28)
        Me.TabControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl7.Location = New System.Drawing.Point(0, 0)
        Me.TabControl7.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.Padding = New System.Drawing.Point(12, 6)
        Me.TabControl7.SelectedIndex = 0
        Me.TabControl7.Size = New System.Drawing.Size(587, 547)
        Me.TabControl7.TabIndex = 0
        '
        'TabPage27
        '
        Me.TabPage27.Controls.Add(Me.txtDest8)
        Me.TabPage27.Controls.Add(Me.Label118)
        Me.TabPage27.Controls.Add(Me.Label119)
        Me.TabPage27.Controls.Add(Me.lstValues8)
        Me.TabPage27.Controls.Add(Me.cmdCopyx79)
        Me.TabPage27.Controls.Add(Me.cmdCopyx76)
        Me.TabPage27.Controls.Add(Me.cmdCopyx75)
        Me.TabPage27.Controls.Add(Me.cmdCopyx74)
        Me.TabPage27.Controls.Add(Me.cmdCopyx73)
        Me.TabPage27.Controls.Add(Me.cmdCopyx72)
        Me.TabPage27.Controls.Add(Me.cmdCopyx71)
        Me.TabPage27.Controls.Add(Me.lstSkills8)
        Me.TabPage27.Controls.Add(Me.Label30)
        Me.TabPage27.Controls.Add(Me.lstBestsubs8)
        Me.TabPage27.Controls.Add(Me.lstFavsubs8)
        Me.TabPage27.Controls.Add(Me.txtQualities8)
        Me.TabPage27.Controls.Add(Me.txtIdeas8)
        Me.TabPage27.Controls.Add(Me.Label31)
        Me.TabPage27.Controls.Add(Me.Label32)
        Me.TabPage27.Controls.Add(Me.Label33)
        Me.TabPage27.Controls.Add(Me.Label34)
        Me.TabPage27.Controls.Add(Me.lstInterests8)
        Me.TabPage27.Controls.Add(Me.Label36)
        Me.TabPage27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage27.Location = New System.Drawing.Point(4, 31)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage27.Size = New System.Drawing.Size(579, 512)
        Me.TabPage27.TabIndex = 0
        Me.TabPage27.Text = "Interest, Skills, Subjects etc"
        Me.TabPage27.UseVisualStyleBackColor = True
        '
        'txtDest8
        '
        Me.txtDest8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDest8.Location = New System.Drawing.Point(187, 431)
        Me.txtDest8.MaxLength = 40
        Me.txtDest8.Name = "txtDest8"
        Me.txtDest8.Size = New System.Drawing.Size(357, 23)
        Me.txtDest8.TabIndex = 106
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(22, 434)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(120, 16)
        Me.Label118.TabIndex = 105
        Me.Label118.Text = "Planned Destination" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(20, 351)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(157, 32)
        Me.Label119.TabIndex = 104
        Me.Label119.Text = "Ideas and Thoughts about" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "possible career paths" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lstValues8
        '
        Me.lstValues8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstValues8.FormattingEnabled = True
        Me.lstValues8.IntegralHeight = False
        Me.lstValues8.ItemHeight = 14
        Me.lstValues8.Location = New System.Drawing.Point(281, 241)
        Me.lstValues8.Name = "lstValues8"
        Me.lstValues8.Size = New System.Drawing.Size(263, 72)
        Me.lstValues8.TabIndex = 101
        '
        'cmdCopyx79
        '
        Me.cmdCopyx79.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx79.Location = New System.Drawing.Point(23, 389)
        Me.cmdCopyx79.Name = "cmdCopyx79"
        Me.cmdCopyx79.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx79.TabIndex = 100
        Me.cmdCopyx79.Text = "Copy from Yr 7"
        Me.cmdCopyx79.UseVisualStyleBackColor = True
        '
        'cmdCopyx76
        '
        Me.cmdCopyx76.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx76.Location = New System.Drawing.Point(449, 219)
        Me.cmdCopyx76.Name = "cmdCopyx76"
        Me.cmdCopyx76.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx76.TabIndex = 99
        Me.cmdCopyx76.Text = "Copy from Yr 7"
        Me.cmdCopyx76.UseVisualStyleBackColor = True
        '
        'cmdCopyx75
        '
        Me.cmdCopyx75.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx75.Location = New System.Drawing.Point(174, 219)
        Me.cmdCopyx75.Name = "cmdCopyx75"
        Me.cmdCopyx75.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx75.TabIndex = 98
        Me.cmdCopyx75.Text = "Copy from Yr 7"
        Me.cmdCopyx75.UseVisualStyleBackColor = True
        '
        'cmdCopyx74
        '
        Me.cmdCopyx74.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx74.Location = New System.Drawing.Point(449, 113)
        Me.cmdCopyx74.Name = "cmdCopyx74"
        Me.cmdCopyx74.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx74.TabIndex = 97
        Me.cmdCopyx74.Text = "Copy from Yr 7"
        Me.cmdCopyx74.UseVisualStyleBackColor = True
        '
        'cmdCopyx73
        '
        Me.cmdCopyx73.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx73.Location = New System.Drawing.Point(171, 113)
        Me.cmdCopyx73.Name = "cmdCopyx73"
        Me.cmdCopyx73.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx73.TabIndex = 96
        Me.cmdCopyx73.Text = "Copy from Yr 7"
        Me.cmdCopyx73.UseVisualStyleBackColor = True
        '
        'cmdCopyx72
        '
        Me.cmdCopyx72.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx72.Location = New System.Drawing.Point(449, 12)
        Me.cmdCopyx72.Name = "cmdCopyx72"
        Me.cmdCopyx72.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx72.TabIndex = 95
        Me.cmdCopyx72.Text = "Copy from Yr 7"
        Me.cmdCopyx72.UseVisualStyleBackColor = True
        '
        'cmdCopyx71
        '
        Me.cmdCopyx71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx71.Location = New System.Drawing.Point(171, 12)
        Me.cmdCopyx71.Name = "cmdCopyx71"
        Me.cmdCopyx71.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx71.TabIndex = 94
        Me.cmdCopyx71.Text = "Copy from Yr 7"
        Me.cmdCopyx71.UseVisualStyleBackColor = True
        '
        'lstSkills8
        '
        Me.lstSkills8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkills8.FormattingEnabled = True
        Me.lstSkills8.ItemHeight = 14
        Me.lstSkills8.Location = New System.Drawing.Point(281, 39)
        Me.lstSkills8.Name = "lstSkills8"
        Me.lstSkills8.Size = New System.Drawing.Size(263, 60)
        Me.lstSkills8.TabIndex = 93
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(283, 14)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(37, 16)
        Me.Label30.TabIndex = 92
        Me.Label30.Text = "Skills" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lstBestsubs8
        '
        Me.lstBestsubs8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBestsubs8.FormattingEnabled = True
        Me.lstBestsubs8.ItemHeight = 14
        Me.lstBestsubs8.Location = New System.Drawing.Point(281, 139)
        Me.lstBestsubs8.Name = "lstBestsubs8"
        Me.lstBestsubs8.Size = New System.Drawing.Size(263, 60)
        Me.lstBestsubs8.TabIndex = 91
        '
        'lstFavsubs8
        '
        Me.lstFavsubs8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFavsubs8.FormattingEnabled = True
        Me.lstFavsubs8.ItemHeight = 14
        Me.lstFavsubs8.Location = New System.Drawing.Point(25, 139)
        Me.lstFavsubs8.Name = "lstFavsubs8"
        Me.lstFavsubs8.Size = New System.Drawing.Size(241, 60)
        Me.lstFavsubs8.TabIndex = 90
        '
        'txtQualities8
        '
        Me.txtQualities8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQualities8.Location = New System.Drawing.Point(25, 242)
        Me.txtQualities8.Multiline = True
        Me.txtQualities8.Name = "txtQualities8"
        Me.txtQualities8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQualities8.Size = New System.Drawing.Size(244, 71)
        Me.txtQualities8.TabIndex = 88
        '
        'txtIdeas8
        '
        Me.txtIdeas8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdeas8.Location = New System.Drawing.Point(187, 342)
        Me.txtIdeas8.Multiline = True
        Me.txtIdeas8.Name = "txtIdeas8"
        Me.txtIdeas8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIdeas8.Size = New System.Drawing.Size(357, 69)
        Me.txtIdeas8.TabIndex = 87
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(283, 225)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(46, 16)
        Me.Label31.TabIndex = 86
        Me.Label31.Text = "Values" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(22, 222)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(141, 16)
        Me.Label32.TabIndex = 85
        Me.Label32.Text = "Qualities and Strengths" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(293, 111)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(85, 16)
        Me.Label33.TabIndex = 84
        Me.Label33.Text = "Best Subjects" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(22, 116)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(114, 16)
        Me.Label34.TabIndex = 83
        Me.Label34.Text = "Favourite Subjects" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lstInterests8
        '
        Me.lstInterests8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstInterests8.FormattingEnabled = True
        Me.lstInterests8.ItemHeight = 14
        Me.lstInterests8.Location = New System.Drawing.Point(22, 39)
        Me.lstInterests8.Name = "lstInterests8"
        Me.lstInterests8.Size = New System.Drawing.Size(244, 60)
        Me.lstInterests8.TabIndex = 81
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(19, 15)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(58, 16)
        Me.Label36.TabIndex = 80
        Me.Label36.Text = "Interests" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage28
        '
        Me.TabPage28.Controls.Add(Me.TableLayoutPanel15)
        Me.TabPage28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage28.Location = New System.Drawing.Point(4, 31)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage28.Size = New System.Drawing.Size(579, 512)
        Me.TabPage28.TabIndex = 1
        Me.TabPage28.Text = "Achievements and Goals Action Plan"
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 1
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.Panel37, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Panel38, 0, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.grdAchievements8, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.grdGoals8, 0, 3)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 4
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(573, 506)
        Me.TableLayoutPanel15.TabIndex = 0
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.Label37)
        Me.Panel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel37.Location = New System.Drawing.Point(0, 0)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(573, 30)
        Me.Panel37.TabIndex = 0
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 8)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(147, 16)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Year 8 Achievements"
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.Label38)
        Me.Panel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel38.Location = New System.Drawing.Point(0, 253)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(573, 30)
        Me.Panel38.TabIndex = 1
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 10)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(166, 16)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "Year 8 Goals Action Plan"
        '
        'grdAchievements8
        '
        Me.grdAchievements8.CheckedImage = CType(resources.GetObject("grdAchievements8.CheckedImage"), System.Drawing.Bitmap)
        Me.grdAchievements8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdAchievements8.Location = New System.Drawing.Point(3, 33)
        Me.grdAchievements8.Name = "grdAchievements8"
        Me.grdAchievements8.Size = New System.Drawing.Size(567, 217)
        Me.grdAchievements8.TabIndex = 2
        Me.grdAchievements8.UncheckedImage = CType(resources.GetObject("grdAchievements8.UncheckedImage"), System.Drawing.Bitmap)
        '
        'grdGoals8
        '
        Me.grdGoals8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grdGoals8.CheckedImage = CType(resources.GetObject("grdGoals8.CheckedImage"), System.Drawing.Bitmap)
        Me.grdGoals8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdGoals8.Location = New System.Drawing.Point(3, 286)
        Me.grdGoals8.Name = "grdGoals8"
        Me.grdGoals8.Size = New System.Drawing.Size(567, 217)
        Me.grdGoals8.TabIndex = 3
        Me.grdGoals8.UncheckedImage = CType(resources.GetObject("grdGoals8.UncheckedImage"), System.Drawing.Bitmap)
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel10)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(593, 623)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Year 10"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.Panel30, 0, 1)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 3
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(593, 623)
        Me.TableLayoutPanel10.TabIndex = 1
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.TabControl5)
        Me.Panel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel30.Location = New System.Drawing.Point(0, 20)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(593, 553)
        Me.Panel30.TabIndex = 0
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage24)
        Me.TabControl5.Controls.Add(Me.TabPage25)
        Me.TabControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl5.Location = New System.Drawing.Point(0, 0)
        Me.TabControl5.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.Padding = New System.Drawing.Point(12, 6)
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(593, 553)
        Me.TabControl5.TabIndex = 0
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.txtDest10)
        Me.TabPage24.Controls.Add(Me.Label35)
        Me.TabPage24.Controls.Add(Me.Label120)
        Me.TabPage24.Controls.Add(Me.lstValues10)
        Me.TabPage24.Controls.Add(Me.cmdCopyx99)
        Me.TabPage24.Controls.Add(Me.cmdCopyx96)
        Me.TabPage24.Controls.Add(Me.cmdCopyx95)
        Me.TabPage24.Controls.Add(Me.cmdCopyx94)
        Me.TabPage24.Controls.Add(Me.cmdCopyx93)
        Me.TabPage24.Controls.Add(Me.cmdCopyx92)
        Me.TabPage24.Controls.Add(Me.cmdCopyx91)
        Me.TabPage24.Controls.Add(Me.lstSkills10)
        Me.TabPage24.Controls.Add(Me.Label7)
        Me.TabPage24.Controls.Add(Me.lstBestsubs10)
        Me.TabPage24.Controls.Add(Me.lstFavsubs10)
        Me.TabPage24.Controls.Add(Me.txtQualities10)
        Me.TabPage24.Controls.Add(Me.txtIdeas10)
        Me.TabPage24.Controls.Add(Me.Label48)
        Me.TabPage24.Controls.Add(Me.Label49)
        Me.TabPage24.Controls.Add(Me.Label50)
        Me.TabPage24.Controls.Add(Me.Label51)
        Me.TabPage24.Controls.Add(Me.lstInterests10)
        Me.TabPage24.Controls.Add(Me.Label53)
        Me.TabPage24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage24.Location = New System.Drawing.Point(4, 31)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Size = New System.Drawing.Size(585, 518)
        Me.TabPage24.TabIndex = 0
        Me.TabPage24.Text = "Interest, Skills, Subjects etc"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'txtDest10
        '
        Me.txtDest10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDest10.Location = New System.Drawing.Point(187, 434)
        Me.txtDest10.MaxLength = 40
        Me.txtDest10.Name = "txtDest10"
        Me.txtDest10.Size = New System.Drawing.Size(357, 23)
        Me.txtDest10.TabIndex = 106
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(22, 437)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(120, 16)
        Me.Label35.TabIndex = 105
        Me.Label35.Text = "Planned Destination" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(20, 354)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(157, 32)
        Me.Label120.TabIndex = 104
        Me.Label120.Text = "Ideas and Thoughts about" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "possible career paths" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lstValues10
        '
        Me.lstValues10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstValues10.FormattingEnabled = True
        Me.lstValues10.IntegralHeight = False
        Me.lstValues10.ItemHeight = 14
        Me.lstValues10.Location = New System.Drawing.Point(281, 241)
        Me.lstValues10.Name = "lstValues10"
        Me.lstValues10.Size = New System.Drawing.Size(263, 72)
        Me.lstValues10.TabIndex = 101
        '
        'cmdCopyx99
        '
        Me.cmdCopyx99.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx99.Location = New System.Drawing.Point(22, 392)
        Me.cmdCopyx99.Name = "cmdCopyx99"
        Me.cmdCopyx99.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx99.TabIndex = 100
        Me.cmdCopyx99.Text = "Copy from Yr 9"
        Me.cmdCopyx99.UseVisualStyleBackColor = True
        '
        'cmdCopyx96
        '
        Me.cmdCopyx96.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx96.Location = New System.Drawing.Point(449, 219)
        Me.cmdCopyx96.Name = "cmdCopyx96"
        Me.cmdCopyx96.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx96.TabIndex = 99
        Me.cmdCopyx96.Text = "Copy from Yr 9"
        Me.cmdCopyx96.UseVisualStyleBackColor = True
        '
        'cmdCopyx95
        '
        Me.cmdCopyx95.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx95.Location = New System.Drawing.Point(174, 219)
        Me.cmdCopyx95.Name = "cmdCopyx95"
        Me.cmdCopyx95.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx95.TabIndex = 98
        Me.cmdCopyx95.Text = "Copy from Yr 9"
        Me.cmdCopyx95.UseVisualStyleBackColor = True
        '
        'cmdCopyx94
        '
        Me.cmdCopyx94.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx94.Location = New System.Drawing.Point(449, 113)
        Me.cmdCopyx94.Name = "cmdCopyx94"
        Me.cmdCopyx94.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx94.TabIndex = 97
        Me.cmdCopyx94.Text = "Copy from Yr 9"
        Me.cmdCopyx94.UseVisualStyleBackColor = True
        '
        'cmdCopyx93
        '
        Me.cmdCopyx93.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx93.Location = New System.Drawing.Point(171, 113)
        Me.cmdCopyx93.Name = "cmdCopyx93"
        Me.cmdCopyx93.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx93.TabIndex = 96
        Me.cmdCopyx93.Text = "Copy from Yr 9"
        Me.cmdCopyx93.UseVisualStyleBackColor = True
        '
        'cmdCopyx92
        '
        Me.cmdCopyx92.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx92.Location = New System.Drawing.Point(449, 12)
        Me.cmdCopyx92.Name = "cmdCopyx92"
        Me.cmdCopyx92.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx92.TabIndex = 95
        Me.cmdCopyx92.Text = "Copy from Yr 9"
        Me.cmdCopyx92.UseVisualStyleBackColor = True
        '
        'cmdCopyx91
        '
        Me.cmdCopyx91.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx91.Location = New System.Drawing.Point(171, 12)
        Me.cmdCopyx91.Name = "cmdCopyx91"
        Me.cmdCopyx91.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx91.TabIndex = 94
        Me.cmdCopyx91.Text = "Copy from Yr 9"
        Me.cmdCopyx91.UseVisualStyleBackColor = True
        '
        'lstSkills10
        '
        Me.lstSkills10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkills10.FormattingEnabled = True
        Me.lstSkills10.ItemHeight = 14
        Me.lstSkills10.Location = New System.Drawing.Point(281, 39)
        Me.lstSkills10.Name = "lstSkills10"
        Me.lstSkills10.Size = New System.Drawing.Size(263, 60)
        Me.lstSkills10.TabIndex = 93
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(283, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 16)
        Me.Label7.TabIndex = 92
        Me.Label7.Text = "Skills" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lstBestsubs10
        '
        Me.lstBestsubs10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBestsubs10.FormattingEnabled = True
        Me.lstBestsubs10.ItemHeight = 14
        Me.lstBestsubs10.Location = New System.Drawing.Point(281, 139)
        Me.lstBestsubs10.Name = "lstBestsubs10"
        Me.lstBestsubs10.Size = New System.Drawing.Size(263, 60)
        Me.lstBestsubs10.TabIndex = 91
        '
        'lstFavsubs10
        '
        Me.lstFavsubs10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFavsubs10.FormattingEnabled = True
        Me.lstFavsubs10.ItemHeight = 14
        Me.lstFavsubs10.Location = New System.Drawing.Point(25, 139)
        Me.lstFavsubs10.Name = "lstFavsubs10"
        Me.lstFavsubs10.Size = New System.Drawing.Size(241, 60)
        Me.lstFavsubs10.TabIndex = 90
        '
        'txtQualities10
        '
        Me.txtQualities10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQualities10.Location = New System.Drawing.Point(25, 242)
        Me.txtQualities10.Multiline = True
        Me.txtQualities10.Name = "txtQualities10"
        Me.txtQualities10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQualities10.Size = New System.Drawing.Size(244, 71)
        Me.txtQualities10.TabIndex = 88
        '
        'txtIdeas10
        '
        Me.txtIdeas10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdeas10.Location = New System.Drawing.Point(187, 342)
        Me.txtIdeas10.Multiline = True
        Me.txtIdeas10.Name = "txtIdeas10"
        Me.txtIdeas10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIdeas10.Size = New System.Drawing.Size(357, 69)
        Me.txtIdeas10.TabIndex = 87
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(283, 225)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(46, 16)
        Me.Label48.TabIndex = 86
        Me.Label48.Text = "Values" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(22, 222)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(141, 16)
        Me.Label49.TabIndex = 85
        Me.Label49.Text = "Qualities and Strengths" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(293, 111)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(85, 16)
        Me.Label50.TabIndex = 84
        Me.Label50.Text = "Best Subjects" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(22, 116)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(114, 16)
        Me.Label51.TabIndex = 83
        Me.Label51.Text = "Favourite Subjects" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lstInterests10
        '
        Me.lstInterests10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstInterests10.FormattingEnabled = True
        Me.lstInterests10.ItemHeight = 14
        Me.lstInterests10.Location = New System.Drawing.Point(22, 39)
        Me.lstInterests10.Name = "lstInterests10"
        Me.lstInterests10.Size = New System.Drawing.Size(244, 60)
        Me.lstInterests10.TabIndex = 81
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(19, 15)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(58, 16)
        Me.Label53.TabIndex = 80
        Me.Label53.Text = "Interests" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage25
        '
        Me.TabPage25.Controls.Add(Me.TableLayoutPanel11)
        Me.TabPage25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage25.Location = New System.Drawing.Point(4, 31)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(585, 518)
        Me.TabPage25.TabIndex = 1
        Me.TabPage25.Text = "Achievements and Goals Action Plan"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.Panel31, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Panel32, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.grdAchievements10, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.grdGoals10, 0, 3)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 4
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(579, 512)
        Me.TableLayoutPanel11.TabIndex = 0
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.Label54)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel31.Location = New System.Drawing.Point(0, 0)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(579, 30)
        Me.Panel31.TabIndex = 0
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 8)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(155, 16)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "Year 10 Achievements"
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.Label55)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel32.Location = New System.Drawing.Point(0, 256)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(579, 30)
        Me.Panel32.TabIndex = 1
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(6, 10)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(174, 16)
        Me.Label55.TabIndex = 1
        Me.Label55.Text = "Year 10 Goals Action Plan"
        '
        'grdAchievements10
        '
        Me.grdAchievements10.CheckedImage = CType(resources.GetObject("grdAchievements10.CheckedImage"), System.Drawing.Bitmap)
        Me.grdAchievements10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdAchievements10.Location = New System.Drawing.Point(3, 33)
        Me.grdAchievements10.Name = "grdAchievements10"
        Me.grdAchievements10.Size = New System.Drawing.Size(573, 220)
        Me.grdAchievements10.TabIndex = 2
        Me.grdAchievements10.UncheckedImage = CType(resources.GetObject("grdAchievements10.UncheckedImage"), System.Drawing.Bitmap)
        '
        'grdGoals10
        '
        Me.grdGoals10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grdGoals10.CheckedImage = CType(resources.GetObject("grdGoals10.CheckedImage"), System.Drawing.Bitmap)
        Me.grdGoals10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdGoals10.Location = New System.Drawing.Point(3, 289)
        Me.grdGoals10.Name = "grdGoals10"
    End Sub

End Class
