Partial Class frmPriraLios
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeYear14EventsDestinationPhotos()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPriraLios))
        '
        'TabPage31
        '
        Me.TabPage31.Size = New System.Drawing.Size(585, 518)
        Me.TabPage31.TabIndex = 1
        Me.TabPage31.Text = "Achievements and Goals Action Plan"
        Me.TabPage31.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 1
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.Panel40, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Panel41, 0, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.grdAchievements9, 0, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.grdGoals9, 0, 3)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 4
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(579, 512)
        Me.TableLayoutPanel17.TabIndex = 0
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.Label46)
        Me.Panel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel40.Location = New System.Drawing.Point(0, 0)
        Me.Panel40.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(579, 30)
        Me.Panel40.TabIndex = 0
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 8)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(147, 16)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "Year 9 Achievements"
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.Label47)
        Me.Panel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel41.Location = New System.Drawing.Point(0, 256)
        Me.Panel41.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(579, 30)
        Me.Panel41.TabIndex = 1
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(6, 10)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(166, 16)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "Year 9 Goals Action Plan"
        '
        'grdAchievements9
        '
        Me.grdAchievements9.CheckedImage = CType(resources.GetObject("grdAchievements9.CheckedImage"), System.Drawing.Bitmap)
        Me.grdAchievements9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdAchievements9.Location = New System.Drawing.Point(3, 33)
        Me.grdAchievements9.Name = "grdAchievements9"
        Me.grdAchievements9.Size = New System.Drawing.Size(573, 220)
        Me.grdAchievements9.TabIndex = 2
        Me.grdAchievements9.UncheckedImage = CType(resources.GetObject("grdAchievements9.UncheckedImage"), System.Drawing.Bitmap)
        '
        'grdGoals9
        '
        Me.grdGoals9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grdGoals9.CheckedImage = CType(resources.GetObject("grdGoals9.CheckedImage"), System.Drawing.Bitmap)
        Me.grdGoals9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdGoals9.Location = New System.Drawing.Point(3, 289)
        Me.grdGoals9.Name = "grdGoals9"
        Me.grdGoals9.Size = New System.Drawing.Size(573, 220)
        Me.grdGoals9.TabIndex = 3
        Me.grdGoals9.UncheckedImage = CType(resources.GetObject("grdGoals9.UncheckedImage"), System.Drawing.Bitmap)
        '
        'TabPage35
        '
        Me.TabPage35.Controls.Add(Me.TableLayoutPanel19)
        Me.TabPage35.Location = New System.Drawing.Point(4, 22)
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.Size = New System.Drawing.Size(593, 623)
        Me.TabPage35.TabIndex = 19
        Me.TabPage35.Text = "TabPage35"
        Me.TabPage35.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.ColumnCount = 1
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.Panel44, 0, 1)
        Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 3
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(593, 623)
        Me.TableLayoutPanel19.TabIndex = 3
        '
        'Panel44
        '
        Me.Panel44.Controls.Add(Me.TabControl10)
        Me.Panel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel44.Location = New System.Drawing.Point(0, 20)
        Me.Panel44.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(593, 553)
        Me.Panel44.TabIndex = 0
        '
        'TabControl10
        '
        Me.TabControl10.Controls.Add(Me.TabPage36)
        Me.TabControl10.Controls.Add(Me.TabPage37)
        Me.TabControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl10.Location = New System.Drawing.Point(0, 0)
        Me.TabControl10.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl10.Name = "TabControl10"
        Me.TabControl10.Padding = New System.Drawing.Point(12, 6)
        Me.TabControl10.SelectedIndex = 0
        Me.TabControl10.Size = New System.Drawing.Size(593, 553)
        Me.TabControl10.TabIndex = 0
        '
        'TabPage36
        '
        Me.TabPage36.Controls.Add(Me.txtDest14)
        Me.TabPage36.Controls.Add(Me.Label129)
        Me.TabPage36.Controls.Add(Me.lstValues14)
        Me.TabPage36.Controls.Add(Me.lstSkills14)
        Me.TabPage36.Controls.Add(Me.Label130)
        Me.TabPage36.Controls.Add(Me.lstBestsubs14)
        Me.TabPage36.Controls.Add(Me.lstFavsubs14)
        Me.TabPage36.Controls.Add(Me.txtQualities14)
        Me.TabPage36.Controls.Add(Me.txtIdeas14)
        Me.TabPage36.Controls.Add(Me.Label131)
        Me.TabPage36.Controls.Add(Me.Label132)
        Me.TabPage36.Controls.Add(Me.Label133)
        Me.TabPage36.Controls.Add(Me.Label134)
        Me.TabPage36.Controls.Add(Me.Label135)
        Me.TabPage36.Controls.Add(Me.lstInterests14)
        Me.TabPage36.Controls.Add(Me.Label136)
        Me.TabPage36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage36.Location = New System.Drawing.Point(4, 31)
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage36.Size = New System.Drawing.Size(585, 518)
        Me.TabPage36.TabIndex = 0
        Me.TabPage36.Text = "Interest, Skills, Subjects etc"
        Me.TabPage36.UseVisualStyleBackColor = True
        '
        'txtDest14
        '
        Me.txtDest14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDest14.Location = New System.Drawing.Point(187, 422)
        Me.txtDest14.MaxLength = 40
        Me.txtDest14.Name = "txtDest14"
        Me.txtDest14.Size = New System.Drawing.Size(357, 23)
        Me.txtDest14.TabIndex = 103
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(22, 425)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(120, 16)
        Me.Label129.TabIndex = 102
        Me.Label129.Text = "Planned Destination" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lstValues14
        '
        Me.lstValues14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstValues14.FormattingEnabled = True
        Me.lstValues14.IntegralHeight = False
        Me.lstValues14.ItemHeight = 14
        Me.lstValues14.Location = New System.Drawing.Point(281, 241)
        Me.lstValues14.Name = "lstValues14"
        Me.lstValues14.Size = New System.Drawing.Size(263, 72)
        Me.lstValues14.TabIndex = 101
        '
        'lstSkills14
        '
        Me.lstSkills14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkills14.FormattingEnabled = True
        Me.lstSkills14.ItemHeight = 14
        Me.lstSkills14.Location = New System.Drawing.Point(281, 39)
        Me.lstSkills14.Name = "lstSkills14"
        Me.lstSkills14.Size = New System.Drawing.Size(263, 60)
        Me.lstSkills14.TabIndex = 93
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(283, 14)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(37, 16)
        Me.Label130.TabIndex = 92
        Me.Label130.Text = "Skills" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lstBestsubs14
        '
        Me.lstBestsubs14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBestsubs14.FormattingEnabled = True
        Me.lstBestsubs14.ItemHeight = 14
        Me.lstBestsubs14.Location = New System.Drawing.Point(281, 139)
        Me.lstBestsubs14.Name = "lstBestsubs14"
        Me.lstBestsubs14.Size = New System.Drawing.Size(263, 60)
        Me.lstBestsubs14.TabIndex = 91
        '
        'lstFavsubs14
        '
        Me.lstFavsubs14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFavsubs14.FormattingEnabled = True
        Me.lstFavsubs14.ItemHeight = 14
        Me.lstFavsubs14.Location = New System.Drawing.Point(25, 139)
        Me.lstFavsubs14.Name = "lstFavsubs14"
        Me.lstFavsubs14.Size = New System.Drawing.Size(241, 60)
        Me.lstFavsubs14.TabIndex = 90
        '
        'txtQualities14
        '
        Me.txtQualities14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQualities14.Location = New System.Drawing.Point(25, 242)
        Me.txtQualities14.Multiline = True
        Me.txtQualities14.Name = "txtQualities14"
        Me.txtQualities14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQualities14.Size = New System.Drawing.Size(244, 71)
        Me.txtQualities14.TabIndex = 88
        '
        'txtIdeas14
        '
        Me.txtIdeas14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdeas14.Location = New System.Drawing.Point(187, 342)
        Me.txtIdeas14.Multiline = True
        Me.txtIdeas14.Name = "txtIdeas14"
        Me.txtIdeas14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIdeas14.Size = New System.Drawing.Size(357, 69)
        Me.txtIdeas14.TabIndex = 87
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(283, 225)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(46, 16)
        Me.Label131.TabIndex = 86
        Me.Label131.Text = "Values" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(22, 222)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(141, 16)
        Me.Label132.TabIndex = 85
        Me.Label132.Text = "Qualities and Strengths" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(283, 113)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(85, 16)
        Me.Label133.TabIndex = 84
        Me.Label133.Text = "Best Subjects" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(22, 116)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(114, 16)
        Me.Label134.TabIndex = 83
        Me.Label134.Text = "Favourite Subjects" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(20, 342)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(157, 32)
        Me.Label135.TabIndex = 82
        Me.Label135.Text = "Ideas and Thoughts about" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "possible career paths" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lstInterests14
        '
        Me.lstInterests14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstInterests14.FormattingEnabled = True
        Me.lstInterests14.ItemHeight = 14
        Me.lstInterests14.Location = New System.Drawing.Point(22, 39)
        Me.lstInterests14.Name = "lstInterests14"
        Me.lstInterests14.Size = New System.Drawing.Size(244, 60)
        Me.lstInterests14.TabIndex = 81
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(19, 15)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(58, 16)
        Me.Label136.TabIndex = 80
        Me.Label136.Text = "Interests" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage37
        '
        Me.TabPage37.Controls.Add(Me.TableLayoutPanel20)
        Me.TabPage37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage37.Location = New System.Drawing.Point(4, 31)
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage37.Size = New System.Drawing.Size(585, 518)
        Me.TabPage37.TabIndex = 1
        Me.TabPage37.Text = "Achievements and Goals Action Plan"
        Me.TabPage37.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.ColumnCount = 1
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.Panel45, 0, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Panel46, 0, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.grdAchievements14, 0, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.grdGoals14, 0, 3)
        Me.TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 4
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(579, 512)
        Me.TableLayoutPanel20.TabIndex = 0
        '
        'Panel45
        '
        Me.Panel45.Controls.Add(Me.Label137)
        Me.Panel45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel45.Location = New System.Drawing.Point(0, 0)
        Me.Panel45.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(579, 30)
        Me.Panel45.TabIndex = 0
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(6, 8)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(155, 16)
        Me.Label137.TabIndex = 0
        Me.Label137.Text = "Year 14 Achievements"
        '
        'Panel46
        '
        Me.Panel46.Controls.Add(Me.Label138)
        Me.Panel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel46.Location = New System.Drawing.Point(0, 256)
        Me.Panel46.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(579, 30)
        Me.Panel46.TabIndex = 1
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(6, 10)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(174, 16)
        Me.Label138.TabIndex = 1
        Me.Label138.Text = "Year 14 Goals Action Plan"
        '
        'grdAchievements14
        '
        Me.grdAchievements14.CheckedImage = CType(resources.GetObject("grdAchievements14.CheckedImage"), System.Drawing.Bitmap)
        Me.grdAchievements14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdAchievements14.Location = New System.Drawing.Point(3, 33)
        Me.grdAchievements14.Name = "grdAchievements14"
        Me.grdAchievements14.Size = New System.Drawing.Size(573, 220)
        Me.grdAchievements14.TabIndex = 2
        Me.grdAchievements14.UncheckedImage = CType(resources.GetObject("grdAchievements14.UncheckedImage"), System.Drawing.Bitmap)
        '
        'grdGoals14
        '
        Me.grdGoals14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grdGoals14.CheckedImage = CType(resources.GetObject("grdGoals14.CheckedImage"), System.Drawing.Bitmap)
        Me.grdGoals14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdGoals14.Location = New System.Drawing.Point(3, 289)
        Me.grdGoals14.Name = "grdGoals14"
        Me.grdGoals14.Size = New System.Drawing.Size(573, 220)
        Me.grdGoals14.TabIndex = 3
        Me.grdGoals14.UncheckedImage = CType(resources.GetObject("grdGoals14.UncheckedImage"), System.Drawing.Bitmap)
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.Panel5)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(593, 623)
        Me.TabPage15.TabIndex = 14
        Me.TabPage15.Text = "Events"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.SplitContainer2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(593, 623)
        Me.Panel5.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer2.Panel1MinSize = 18
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.cmdAdd2Events)
        Me.SplitContainer2.Panel2.Controls.Add(Me.grdEvents)
        Me.SplitContainer2.Panel2MinSize = 18
        Me.SplitContainer2.Size = New System.Drawing.Size(593, 623)
        Me.SplitContainer2.SplitterDistance = 20
        Me.SplitContainer2.TabIndex = 0
        '
        'cmdAdd2Events
        '
        Me.cmdAdd2Events.Location = New System.Drawing.Point(266, 1)
        Me.cmdAdd2Events.Name = "cmdAdd2Events"
        Me.cmdAdd2Events.Size = New System.Drawing.Size(25, 19)
        Me.cmdAdd2Events.TabIndex = 0
        Me.cmdAdd2Events.Text = "..."
        Me.cmdAdd2Events.UseVisualStyleBackColor = True
        '
        'grdEvents
        '
        Me.grdEvents.CheckedImage = CType(resources.GetObject("grdEvents.CheckedImage"), System.Drawing.Bitmap)
        Me.grdEvents.DefaultFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdEvents.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdEvents.ExtendLastCol = True
        Me.grdEvents.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdEvents.Location = New System.Drawing.Point(0, 0)
        Me.grdEvents.Name = "grdEvents"
        Me.grdEvents.Size = New System.Drawing.Size(593, 599)
        Me.grdEvents.TabIndex = 1
        Me.grdEvents.UncheckedImage = CType(resources.GetObject("grdEvents.UncheckedImage"), System.Drawing.Bitmap)
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.cmdAdddestinations)
        Me.TabPage23.Controls.Add(Me.rtbContact)
        Me.TabPage23.Controls.Add(Me.grdEmployments)
        Me.TabPage23.Controls.Add(Me.grdAchievements)
        Me.TabPage23.Controls.Add(Me.cmbDestination)
        Me.TabPage23.Controls.Add(Me.txtDateleft)
        Me.TabPage23.Controls.Add(Me.Label116)
        Me.TabPage23.Controls.Add(Me.Label115)
        Me.TabPage23.Controls.Add(Me.Label114)
        Me.TabPage23.Controls.Add(Me.Label113)
        Me.TabPage23.Controls.Add(Me.Label112)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Size = New System.Drawing.Size(593, 623)
        Me.TabPage23.TabIndex = 16
        Me.TabPage23.Text = "Destination Details"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'cmdAdddestinations
        '
        Me.cmdAdddestinations.Location = New System.Drawing.Point(505, 54)
        Me.cmdAdddestinations.Name = "cmdAdddestinations"
        Me.cmdAdddestinations.Size = New System.Drawing.Size(24, 21)
        Me.cmdAdddestinations.TabIndex = 10
        Me.cmdAdddestinations.Text = "..."
        Me.cmdAdddestinations.UseVisualStyleBackColor = True
        '
        'rtbContact
        '
        Me.rtbContact.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtbContact.Location = New System.Drawing.Point(30, 453)
        Me.rtbContact.Name = "rtbContact"
        Me.rtbContact.Size = New System.Drawing.Size(739, 104)
        Me.rtbContact.TabIndex = 9
        Me.rtbContact.Text = ""
        '
        'grdEmployments
        '
        Me.grdEmployments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdEmployments.CheckedImage = CType(resources.GetObject("grdEmployments.CheckedImage"), System.Drawing.Bitmap)
        Me.grdEmployments.Location = New System.Drawing.Point(28, 284)
        Me.grdEmployments.Name = "grdEmployments"
        Me.grdEmployments.Size = New System.Drawing.Size(741, 122)
        Me.grdEmployments.TabIndex = 8
        Me.grdEmployments.UncheckedImage = CType(resources.GetObject("grdEmployments.UncheckedImage"), System.Drawing.Bitmap)
        '
        'grdAchievements
        '
        Me.grdAchievements.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdAchievements.CheckedImage = CType(resources.GetObject("grdAchievements.CheckedImage"), System.Drawing.Bitmap)
        Me.grdAchievements.Location = New System.Drawing.Point(27, 113)
        Me.grdAchievements.Name = "grdAchievements"
        Me.grdAchievements.Size = New System.Drawing.Size(742, 131)
        Me.grdAchievements.TabIndex = 7
        Me.grdAchievements.UncheckedImage = CType(resources.GetObject("grdAchievements.UncheckedImage"), System.Drawing.Bitmap)
        '
        'cmbDestination
        '
        Me.cmbDestination.FormattingEnabled = True
        Me.cmbDestination.Location = New System.Drawing.Point(191, 52)
        Me.cmbDestination.MaxLength = 100
        Me.cmbDestination.Name = "cmbDestination"
        Me.cmbDestination.Size = New System.Drawing.Size(296, 21)
        Me.cmbDestination.TabIndex = 6
        '
        'txtDateleft
        '
        Me.txtDateleft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDateleft.Location = New System.Drawing.Point(380, 18)
        Me.txtDateleft.MaxLength = 10
        Me.txtDateleft.Name = "txtDateleft"
        Me.txtDateleft.Size = New System.Drawing.Size(107, 22)
        Me.txtDateleft.TabIndex = 5
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(25, 425)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(89, 14)
        Me.Label116.TabIndex = 4
        Me.Label116.Text = "Contact Details"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(24, 260)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(145, 14)
        Me.Label115.TabIndex = 3
        Me.Label115.Text = "Subsequent Employment"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(20, 87)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(154, 14)
        Me.Label114.TabIndex = 2
        Me.Label114.Text = "Subsequent Achievements"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(20, 58)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(129, 14)
        Me.Label113.TabIndex = 1
        Me.Label113.Text = "Immediate destination"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(20, 23)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(93, 14)
        Me.Label112.TabIndex = 0
        Me.Label112.Text = "Date left school"
        '
        'TabPage38
        '
        Me.TabPage38.Controls.Add(Me.SplitContainer3)
        Me.TabPage38.Location = New System.Drawing.Point(4, 22)
        Me.TabPage38.Name = "TabPage38"
        Me.TabPage38.Size = New System.Drawing.Size(593, 623)
        Me.TabPage38.TabIndex = 20
        Me.TabPage38.Text = "Photos"
        Me.TabPage38.UseVisualStyleBackColor = True
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label140)
        Me.SplitContainer3.Panel1MinSize = 12
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.txtStudentyear)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label158)
        Me.SplitContainer3.Panel2.Controls.Add(Me.cmdGatewayUpdate)
        Me.SplitContainer3.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer3.Panel2.Controls.Add(Me.cmdDeleteExperience)
        Me.SplitContainer3.Panel2.Controls.Add(Me.cmdAddExperience)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label157)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label156)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label155)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label153)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label152)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label151)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label150)
        Me.SplitContainer3.Panel2.Controls.Add(Me.cmbEmployer)
        Me.SplitContainer3.Panel2.Controls.Add(Me.cmbExpcat)
        Me.SplitContainer3.Panel2.Controls.Add(Me.txtStartdate)
        Me.SplitContainer3.Panel2.Controls.Add(Me.txtEnddate)
        Me.SplitContainer3.Panel2.Controls.Add(Me.txtWeeks)
        Me.SplitContainer3.Panel2.Controls.Add(Me.txtTimesnote)
        Me.SplitContainer3.Panel2.Controls.Add(Me.txtExpComment)
        Me.SplitContainer3.Panel2.Controls.Add(Me.txtHoursperweek)
        Me.SplitContainer3.Panel2.Controls.Add(Me.txtExperience)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label142)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label148)
        Me.SplitContainer3.Panel2.Controls.Add(Me.grdWork)
        Me.SplitContainer3.Size = New System.Drawing.Size(593, 623)
        Me.SplitContainer3.SplitterDistance = 32
        Me.SplitContainer3.TabIndex = 0
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(23, 9)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(122, 15)
        Me.Label140.TabIndex = 0
        Me.Label140.Text = "Work Experiences"
        '
        'txtStudentyear
        '
        Me.txtStudentyear.Location = New System.Drawing.Point(209, 155)
        Me.txtStudentyear.Name = "txtStudentyear"
        Me.txtStudentyear.Size = New System.Drawing.Size(87, 20)
        Me.txtStudentyear.TabIndex = 427
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(24, 158)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(109, 13)
        Me.Label158.TabIndex = 426
        Me.Label158.Text = "Student year (e.g. 12)"
        '
        'cmdGatewayUpdate
        '
        Me.cmdGatewayUpdate.Location = New System.Drawing.Point(356, 506)
        Me.cmdGatewayUpdate.Name = "cmdGatewayUpdate"
        Me.cmdGatewayUpdate.Size = New System.Drawing.Size(193, 28)
        Me.cmdGatewayUpdate.TabIndex = 425
        Me.cmdGatewayUpdate.Text = "Update from Gateway Placements"
        Me.cmdGatewayUpdate.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label146)
        Me.GroupBox1.Controls.Add(Me.Label149)
        Me.GroupBox1.Controls.Add(Me.Label147)
        Me.GroupBox1.Controls.Add(Me.Label145)
        Me.GroupBox1.Controls.Add(Me.Label167)
        Me.GroupBox1.Controls.Add(Me.Label144)
        Me.GroupBox1.Controls.Add(Me.Label166)
        Me.GroupBox1.Controls.Add(Me.Label143)
        Me.GroupBox1.Controls.Add(Me.Label165)
        Me.GroupBox1.Controls.Add(Me.Label154)
        Me.GroupBox1.Controls.Add(Me.Label164)
        Me.GroupBox1.Controls.Add(Me.Label161)
        Me.GroupBox1.Controls.Add(Me.Label163)
        Me.GroupBox1.Controls.Add(Me.Label159)
        Me.GroupBox1.Controls.Add(Me.Label162)
        Me.GroupBox1.Controls.Add(Me.Label160)
        Me.GroupBox1.Location = New System.Drawing.Point(315, 151)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(241, 278)
        Me.GroupBox1.TabIndex = 424
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Employer Details "
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(14, 137)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(45, 26)
        Me.Label146.TabIndex = 22
        Me.Label146.Text = "Address" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Postal)"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(14, 257)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(46, 13)
        Me.Label149.TabIndex = 17
        Me.Label149.Text = "Website"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(14, 216)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(24, 13)
        Me.Label147.TabIndex = 21
        Me.Label147.Text = "Cell"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(14, 237)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(32, 13)
        Me.Label145.TabIndex = 24
        Me.Label145.Text = "Email"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(79, 257)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(46, 13)
        Me.Label167.TabIndex = 59
        Me.Label167.Text = "Website"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(14, 64)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(52, 26)
        Me.Label144.TabIndex = 26
        Me.Label144.Text = "Address" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Physical)"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(78, 237)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(32, 13)
        Me.Label166.TabIndex = 58
        Me.Label166.Text = "Email"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(14, 194)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(38, 13)
        Me.Label143.TabIndex = 29
        Me.Label143.Text = "Phone"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(78, 216)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(57, 13)
        Me.Label165.TabIndex = 57
        Me.Label165.Text = "Cell phone"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(14, 21)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(50, 13)
        Me.Label154.TabIndex = 43
        Me.Label154.Text = "Employer"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(78, 194)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(38, 13)
        Me.Label164.TabIndex = 56
        Me.Label164.Text = "Phone"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(14, 43)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(44, 13)
        Me.Label161.TabIndex = 51
        Me.Label161.Text = "Contact"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(78, 137)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(45, 26)
        Me.Label163.TabIndex = 55
        Me.Label163.Text = "Address" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Postal)"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(73, 21)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(50, 13)
        Me.Label159.TabIndex = 52
        Me.Label159.Text = "Employer"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(73, 64)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(52, 26)
        Me.Label162.TabIndex = 54
        Me.Label162.Text = "Address" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Physical)"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(73, 43)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(44, 13)
        Me.Label160.TabIndex = 53
        Me.Label160.Text = "Contact"
        '
        'cmdDeleteExperience
        '
        Me.cmdDeleteExperience.Location = New System.Drawing.Point(209, 505)
        Me.cmdDeleteExperience.Name = "cmdDeleteExperience"
        Me.cmdDeleteExperience.Size = New System.Drawing.Size(137, 28)
        Me.cmdDeleteExperience.TabIndex = 423
        Me.cmdDeleteExperience.Text = "Delete this experience"
        Me.cmdDeleteExperience.UseVisualStyleBackColor = True
        '
        'cmdAddExperience
        '
        Me.cmdAddExperience.Location = New System.Drawing.Point(59, 506)
        Me.cmdAddExperience.Name = "cmdAddExperience"
        Me.cmdAddExperience.Size = New System.Drawing.Size(139, 27)
        Me.cmdAddExperience.TabIndex = 422
        Me.cmdAddExperience.Text = "Add a new experience"
        Me.cmdAddExperience.UseVisualStyleBackColor = True
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(24, 328)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(41, 13)
        Me.Label157.TabIndex = 420
        Me.Label157.Text = "Weeks"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(24, 355)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(59, 13)
        Me.Label156.TabIndex = 419
        Me.Label156.Text = "Times note"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(35, 435)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(51, 13)
        Me.Label155.TabIndex = 418
        Me.Label155.Text = "Comment"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(24, 232)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(50, 13)
        Me.Label153.TabIndex = 417
        Me.Label153.Text = "Employer"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(24, 256)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(53, 13)
        Me.Label152.TabIndex = 416
        Me.Label152.Text = "Start date"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(24, 280)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(50, 13)
        Me.Label151.TabIndex = 415
        Me.Label151.Text = "End date"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(24, 304)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(66, 13)
        Me.Label150.TabIndex = 414
        Me.Label150.Text = "Hours/week"
        '
        'cmbEmployer
        '
        Me.cmbEmployer.FormattingEnabled = True
        Me.cmbEmployer.Location = New System.Drawing.Point(97, 228)
        Me.cmbEmployer.Name = "cmbEmployer"
        Me.cmbEmployer.Size = New System.Drawing.Size(199, 21)
        Me.cmbEmployer.TabIndex = 430
        '
        'cmbExpcat
        '
        Me.cmbExpcat.FormattingEnabled = True
        Me.cmbExpcat.Location = New System.Drawing.Point(97, 203)
        Me.cmbExpcat.Name = "cmbExpcat"
        Me.cmbExpcat.Size = New System.Drawing.Size(199, 21)
        Me.cmbExpcat.TabIndex = 429
        '
        'txtStartdate
        '
        Me.txtStartdate.Location = New System.Drawing.Point(97, 253)
        Me.txtStartdate.Name = "txtStartdate"
        Me.txtStartdate.Size = New System.Drawing.Size(199, 20)
        Me.txtStartdate.TabIndex = 431
        '
        'txtEnddate
        '
        Me.txtEnddate.Location = New System.Drawing.Point(97, 277)
        Me.txtEnddate.Name = "txtEnddate"
        Me.txtEnddate.Size = New System.Drawing.Size(199, 20)
        Me.txtEnddate.TabIndex = 432
        '
        'txtWeeks
        '
        Me.txtWeeks.Location = New System.Drawing.Point(98, 325)
        Me.txtWeeks.Name = "txtWeeks"
        Me.txtWeeks.Size = New System.Drawing.Size(198, 20)
        Me.txtWeeks.TabIndex = 434
        '
        'txtTimesnote
        '
        Me.txtTimesnote.Location = New System.Drawing.Point(98, 349)
        Me.txtTimesnote.Multiline = True
        Me.txtTimesnote.Name = "txtTimesnote"
        Me.txtTimesnote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTimesnote.Size = New System.Drawing.Size(198, 80)
        Me.txtTimesnote.TabIndex = 435
        '
        'txtExpComment
        '
        Me.txtExpComment.Location = New System.Drawing.Point(99, 435)
        Me.txtExpComment.Multiline = True
        Me.txtExpComment.Name = "txtExpComment"
        Me.txtExpComment.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtExpComment.Size = New System.Drawing.Size(458, 65)
        Me.txtExpComment.TabIndex = 436
        '
        'txtHoursperweek
        '
        Me.txtHoursperweek.Location = New System.Drawing.Point(98, 301)
        Me.txtHoursperweek.Name = "txtHoursperweek"
        Me.txtHoursperweek.Size = New System.Drawing.Size(198, 20)
        Me.txtHoursperweek.TabIndex = 433
        '
        'txtExperience
        '
        Me.txtExperience.Location = New System.Drawing.Point(97, 179)
        Me.txtExperience.Name = "txtExperience"
        Me.txtExperience.Size = New System.Drawing.Size(199, 20)
        Me.txtExperience.TabIndex = 428
        '
        'Label142
        '
        Me.Label142.AutoSize = True

    End Sub
End Class
