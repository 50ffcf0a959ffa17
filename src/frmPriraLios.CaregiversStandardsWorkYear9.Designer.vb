Partial Class frmPriraLios
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeCaregiversStandardsWorkYear9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPriraLios))
        '
        'txtCG2Relationship
        '
        Me.txtCG2Relationship.Location = New System.Drawing.Point(405, 272)
        Me.txtCG2Relationship.MaxLength = 30
        Me.txtCG2Relationship.Name = "txtCG2Relationship"
        Me.txtCG2Relationship.Size = New System.Drawing.Size(151, 21)
        Me.txtCG2Relationship.TabIndex = 59
        '
        'txtCG1Relationship
        '
        Me.txtCG1Relationship.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG1Relationship.Location = New System.Drawing.Point(109, 271)
        Me.txtCG1Relationship.MaxLength = 30
        Me.txtCG1Relationship.Name = "txtCG1Relationship"
        Me.txtCG1Relationship.Size = New System.Drawing.Size(151, 21)
        Me.txtCG1Relationship.TabIndex = 58
        '
        'Label175
        '
        Me.Label175.AutoSize = true
        Me.Label175.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(291, 275)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(65, 13)
        Me.Label175.TabIndex = 57
        Me.Label175.Text = "Relationship"
        '
        'Label174
        '
        Me.Label174.AutoSize = true
        Me.Label174.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(17, 275)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(65, 13)
        Me.Label174.TabIndex = 56
        Me.Label174.Text = "Relationship"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(358, 241)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(41, 21)
        Me.Button2.TabIndex = 51
        Me.Button2.Text = "Send"
        Me.Button2.UseVisualStyleBackColor = true
        Me.Button2.Visible = false
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(62, 242)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(41, 20)
        Me.Button1.TabIndex = 50
        Me.Button1.Text = "Send"
        Me.Button1.UseVisualStyleBackColor = true
        Me.Button1.Visible = false
        '
        'txtCG2Email
        '
        Me.txtCG2Email.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG2Email.Location = New System.Drawing.Point(405, 242)
        Me.txtCG2Email.Name = "txtCG2Email"
        Me.txtCG2Email.Size = New System.Drawing.Size(151, 21)
        Me.txtCG2Email.TabIndex = 19
        '
        'txtCG2Cphone
        '
        Me.txtCG2Cphone.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG2Cphone.Location = New System.Drawing.Point(405, 218)
        Me.txtCG2Cphone.Name = "txtCG2Cphone"
        Me.txtCG2Cphone.Size = New System.Drawing.Size(151, 21)
        Me.txtCG2Cphone.TabIndex = 18
        '
        'txtCG2Wphone
        '
        Me.txtCG2Wphone.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG2Wphone.Location = New System.Drawing.Point(405, 194)
        Me.txtCG2Wphone.Name = "txtCG2Wphone"
        Me.txtCG2Wphone.Size = New System.Drawing.Size(151, 21)
        Me.txtCG2Wphone.TabIndex = 17
        '
        'txtCG2Hphone
        '
        Me.txtCG2Hphone.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG2Hphone.Location = New System.Drawing.Point(405, 170)
        Me.txtCG2Hphone.Name = "txtCG2Hphone"
        Me.txtCG2Hphone.Size = New System.Drawing.Size(151, 21)
        Me.txtCG2Hphone.TabIndex = 16
        '
        'txtCG2Add4
        '
        Me.txtCG2Add4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG2Add4.Location = New System.Drawing.Point(405, 136)
        Me.txtCG2Add4.Name = "txtCG2Add4"
        Me.txtCG2Add4.Size = New System.Drawing.Size(151, 21)
        Me.txtCG2Add4.TabIndex = 15
        '
        'txtCG2Add3
        '
        Me.txtCG2Add3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG2Add3.Location = New System.Drawing.Point(405, 114)
        Me.txtCG2Add3.Name = "txtCG2Add3"
        Me.txtCG2Add3.Size = New System.Drawing.Size(151, 21)
        Me.txtCG2Add3.TabIndex = 14
        '
        'txtCG2Add2
        '
        Me.txtCG2Add2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG2Add2.Location = New System.Drawing.Point(405, 90)
        Me.txtCG2Add2.Name = "txtCG2Add2"
        Me.txtCG2Add2.Size = New System.Drawing.Size(151, 21)
        Me.txtCG2Add2.TabIndex = 13
        '
        'txtCG2Add1
        '
        Me.txtCG2Add1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG2Add1.Location = New System.Drawing.Point(405, 66)
        Me.txtCG2Add1.Name = "txtCG2Add1"
        Me.txtCG2Add1.Size = New System.Drawing.Size(151, 21)
        Me.txtCG2Add1.TabIndex = 12
        '
        'txtCG2Name
        '
        Me.txtCG2Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG2Name.Location = New System.Drawing.Point(405, 34)
        Me.txtCG2Name.Name = "txtCG2Name"
        Me.txtCG2Name.Size = New System.Drawing.Size(151, 21)
        Me.txtCG2Name.TabIndex = 11
        '
        'txtCG1Email
        '
        Me.txtCG1Email.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG1Email.Location = New System.Drawing.Point(109, 242)
        Me.txtCG1Email.Name = "txtCG1Email"
        Me.txtCG1Email.Size = New System.Drawing.Size(151, 21)
        Me.txtCG1Email.TabIndex = 10
        '
        'txtCG1Cphone
        '
        Me.txtCG1Cphone.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG1Cphone.Location = New System.Drawing.Point(109, 218)
        Me.txtCG1Cphone.Name = "txtCG1Cphone"
        Me.txtCG1Cphone.Size = New System.Drawing.Size(151, 21)
        Me.txtCG1Cphone.TabIndex = 9
        '
        'txtCG1Wphone
        '
        Me.txtCG1Wphone.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG1Wphone.Location = New System.Drawing.Point(109, 194)
        Me.txtCG1Wphone.Name = "txtCG1Wphone"
        Me.txtCG1Wphone.Size = New System.Drawing.Size(151, 21)
        Me.txtCG1Wphone.TabIndex = 8
        '
        'txtCG1Hphone
        '
        Me.txtCG1Hphone.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG1Hphone.Location = New System.Drawing.Point(109, 170)
        Me.txtCG1Hphone.Name = "txtCG1Hphone"
        Me.txtCG1Hphone.Size = New System.Drawing.Size(151, 21)
        Me.txtCG1Hphone.TabIndex = 7
        '
        'txtCG1Add4
        '
        Me.txtCG1Add4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG1Add4.Location = New System.Drawing.Point(109, 136)
        Me.txtCG1Add4.Name = "txtCG1Add4"
        Me.txtCG1Add4.Size = New System.Drawing.Size(151, 21)
        Me.txtCG1Add4.TabIndex = 6
        '
        'txtCG1Add3
        '
        Me.txtCG1Add3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG1Add3.Location = New System.Drawing.Point(109, 114)
        Me.txtCG1Add3.Name = "txtCG1Add3"
        Me.txtCG1Add3.Size = New System.Drawing.Size(151, 21)
        Me.txtCG1Add3.TabIndex = 5
        '
        'txtCG1Add2
        '
        Me.txtCG1Add2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG1Add2.Location = New System.Drawing.Point(109, 92)
        Me.txtCG1Add2.Name = "txtCG1Add2"
        Me.txtCG1Add2.Size = New System.Drawing.Size(151, 21)
        Me.txtCG1Add2.TabIndex = 4
        '
        'txtCG1Add1
        '
        Me.txtCG1Add1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG1Add1.Location = New System.Drawing.Point(109, 68)
        Me.txtCG1Add1.Name = "txtCG1Add1"
        Me.txtCG1Add1.Size = New System.Drawing.Size(151, 21)
        Me.txtCG1Add1.TabIndex = 3
        '
        'txtCG1Name
        '
        Me.txtCG1Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCG1Name.Location = New System.Drawing.Point(109, 34)
        Me.txtCG1Name.Name = "txtCG1Name"
        Me.txtCG1Name.Size = New System.Drawing.Size(151, 21)
        Me.txtCG1Name.TabIndex = 2
        '
        'Label83
        '
        Me.Label83.AutoSize = true
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(289, 11)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(76, 14)
        Me.Label83.TabIndex = 14
        Me.Label83.Text = "Caregiver 2"
        '
        'Label82
        '
        Me.Label82.AutoSize = true
        Me.Label82.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(289, 245)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(31, 13)
        Me.Label82.TabIndex = 13
        Me.Label82.Text = "Email"
        '
        'Label81
        '
        Me.Label81.AutoSize = true
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(289, 222)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(57, 13)
        Me.Label81.TabIndex = 12
        Me.Label81.Text = "Cell Phone"
        '
        'Label80
        '
        Me.Label80.AutoSize = true
        Me.Label80.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(289, 197)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(65, 13)
        Me.Label80.TabIndex = 11
        Me.Label80.Text = "Work Phone"
        '
        'Label79
        '
        Me.Label79.AutoSize = true
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(289, 176)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(67, 13)
        Me.Label79.TabIndex = 10
        Me.Label79.Text = "Home Phone"
        '
        'Label78
        '
        Me.Label78.AutoSize = true
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(289, 71)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(46, 13)
        Me.Label78.TabIndex = 9
        Me.Label78.Text = "Address"
        '
        'Label77
        '
        Me.Label77.AutoSize = true
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(289, 37)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(34, 13)
        Me.Label77.TabIndex = 8
        Me.Label77.Text = "Name"
        '
        'Label76
        '
        Me.Label76.AutoSize = true
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(17, 245)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(31, 13)
        Me.Label76.TabIndex = 7
        Me.Label76.Text = "Email"
        '
        'Label75
        '
        Me.Label75.AutoSize = true
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(17, 222)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(57, 13)
        Me.Label75.TabIndex = 6
        Me.Label75.Text = "Cell Phone"
        '
        'Label74
        '
        Me.Label74.AutoSize = true
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(17, 197)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(65, 13)
        Me.Label74.TabIndex = 5
        Me.Label74.Text = "Work Phone"
        '
        'Label73
        '
        Me.Label73.AutoSize = true
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(17, 176)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(67, 13)
        Me.Label73.TabIndex = 4
        Me.Label73.Text = "Home Phone"
        '
        'Label72
        '
        Me.Label72.AutoSize = true
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(17, 71)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(46, 13)
        Me.Label72.TabIndex = 3
        Me.Label72.Text = "Address"
        '
        'Label71
        '
        Me.Label71.AutoSize = true
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(17, 37)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(34, 13)
        Me.Label71.TabIndex = 2
        Me.Label71.Text = "Name"
        '
        'Label70
        '
        Me.Label70.AutoSize = true
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(17, 11)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(76, 14)
        Me.Label70.TabIndex = 1
        Me.Label70.Text = "Caregiver 1"
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.Label84)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(0, 344)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(593, 25)
        Me.Panel20.TabIndex = 2
        '
        'Label84
        '
        Me.Label84.AutoSize = true
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(17, 5)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(133, 14)
        Me.Label84.TabIndex = 1
        Me.Label84.Text = "Caregiver Comments"
        '
        'grdCGComments
        '
        Me.grdCGComments.CheckedImage = CType(resources.GetObject("grdCGComments.CheckedImage"),System.Drawing.Bitmap)
        Me.grdCGComments.Cols = 3
        Me.grdCGComments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdCGComments.ExtendLastCol = true
        Me.grdCGComments.Location = New System.Drawing.Point(3, 372)
        Me.grdCGComments.Name = "grdCGComments"
        Me.grdCGComments.Size = New System.Drawing.Size(587, 197)
        Me.grdCGComments.TabIndex = 3
        Me.grdCGComments.UncheckedImage = CType(resources.GetObject("grdCGComments.UncheckedImage"),System.Drawing.Bitmap)
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.TableLayoutPanel18)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(593, 623)
        Me.TabPage14.TabIndex = 13
        Me.TabPage14.Text = "NZQA standards"
        Me.TabPage14.UseVisualStyleBackColor = true
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 1
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.TableLayoutPanel18.Controls.Add(Me.Panel43, 0, 0)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 2
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(593, 623)
        Me.TableLayoutPanel18.TabIndex = 0
        '
        'Panel43
        '
        Me.Panel43.Controls.Add(Me.cmdExportnzqa)
        Me.Panel43.Controls.Add(Me.grdLitNum)
        Me.Panel43.Controls.Add(Me.Label139)
        Me.Panel43.Controls.Add(Me.cmdPrintStandards)
        Me.Panel43.Controls.Add(Me.grdSummary)
        Me.Panel43.Controls.Add(Me.grdUnits)
        Me.Panel43.Controls.Add(Me.cmdNZQAUpdate)
        Me.Panel43.Controls.Add(Me.Label127)
        Me.Panel43.Controls.Add(Me.Label126)
        Me.Panel43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel43.Location = New System.Drawing.Point(3, 3)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(587, 557)
        Me.Panel43.TabIndex = 0
        '
        'cmdExportnzqa
        '
        Me.cmdExportnzqa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.cmdExportnzqa.Location = New System.Drawing.Point(428, 70)
        Me.cmdExportnzqa.Name = "cmdExportnzqa"
        Me.cmdExportnzqa.Size = New System.Drawing.Size(134, 23)
        Me.cmdExportnzqa.TabIndex = 8
        Me.cmdExportnzqa.Text = "Export this information"
        Me.cmdExportnzqa.UseVisualStyleBackColor = True
        '
        'grdLitNum
        '
        Me.grdLitNum.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.grdLitNum.CheckedImage = CType(resources.GetObject("grdLitNum.CheckedImage"),System.Drawing.Bitmap)
        Me.grdLitNum.Cols = 4
        Me.grdLitNum.DefaultFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdLitNum.FixedCols = 4
        Me.grdLitNum.FixedRows = 3
        Me.grdLitNum.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdLitNum.LeftCol = 4
        Me.grdLitNum.Location = New System.Drawing.Point(23, 488)
        Me.grdLitNum.Name = "grdLitNum"
        Me.grdLitNum.Rows = 3
        Me.grdLitNum.Size = New System.Drawing.Size(535, 64)
        Me.grdLitNum.TabIndex = 7
        Me.grdLitNum.TopRow = 3
        Me.grdLitNum.UncheckedImage = CType(resources.GetObject("grdLitNum.UncheckedImage"),System.Drawing.Bitmap)
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Label139.Location = New System.Drawing.Point(21, 78)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(354, 13)
        Me.Label139.TabIndex = 6
        Me.Label139.Text = "Double-click in a column heading to sort on that column. Repeat to resort."
        '
        'cmdPrintStandards
        '
        Me.cmdPrintStandards.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.cmdPrintStandards.Location = New System.Drawing.Point(428, 45)
        Me.cmdPrintStandards.Name = "cmdPrintStandards"
        Me.cmdPrintStandards.Size = New System.Drawing.Size(134, 23)
        Me.cmdPrintStandards.TabIndex = 5
        Me.cmdPrintStandards.Text = "Print this screen"
        Me.cmdPrintStandards.UseVisualStyleBackColor = True
        '
        'grdSummary
        '
        Me.grdSummary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.grdSummary.CheckedImage = CType(resources.GetObject("grdSummary.CheckedImage"),System.Drawing.Bitmap)
        Me.grdSummary.Location = New System.Drawing.Point(24, 402)
        Me.grdSummary.Name = "grdSummary"
        Me.grdSummary.Size = New System.Drawing.Size(535, 80)
        Me.grdSummary.TabIndex = 4
        Me.grdSummary.UncheckedImage = CType(resources.GetObject("grdSummary.UncheckedImage"),System.Drawing.Bitmap)
        '
        'grdUnits
        '
        Me.grdUnits.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.grdUnits.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grdUnits.CheckedImage = CType(resources.GetObject("grdUnits.CheckedImage"),System.Drawing.Bitmap)
        Me.grdUnits.Location = New System.Drawing.Point(24, 99)
        Me.grdUnits.Name = "grdUnits"
        Me.grdUnits.Size = New System.Drawing.Size(535, 285)
        Me.grdUnits.TabIndex = 3
        Me.grdUnits.UncheckedImage = CType(resources.GetObject("grdUnits.UncheckedImage"),System.Drawing.Bitmap)
        '
        'cmdNZQAUpdate
        '
        Me.cmdNZQAUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.cmdNZQAUpdate.Location = New System.Drawing.Point(428, 7)
        Me.cmdNZQAUpdate.Name = "cmdNZQAUpdate"
        Me.cmdNZQAUpdate.Size = New System.Drawing.Size(134, 36)
        Me.cmdNZQAUpdate.TabIndex = 2
        Me.cmdNZQAUpdate.Text = "Update from :"
        Me.cmdNZQAUpdate.UseVisualStyleBackColor = True
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(20, 30)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(370, 39)
        Me.Label127.TabIndex = 1
        Me.Label127.Text = resources.GetString("Label127.Text")
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(21, 6)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(117, 16)
        Me.Label126.TabIndex = 0
        Me.Label126.Text = "NZQA Standards "
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(593, 623)
        Me.TabPage16.TabIndex = 15
        Me.TabPage16.Text = "Work Experince"
        Me.TabPage16.UseVisualStyleBackColor = true
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel6, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel7, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.grdStar, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.grdGateway, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel8, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.grdGWCourses, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.grdOtherWork, 0, 6)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 28!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 22!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 18!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 32!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(593, 623)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Panel6.Controls.Add(Me.cmdStar)
        Me.Panel6.Controls.Add(Me.Label56)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(593, 26)
        Me.Panel6.TabIndex = 0
        '
        'cmdStar
        '
        Me.cmdStar.Location = New System.Drawing.Point(446, 7)
        Me.cmdStar.Name = "cmdStar"
        Me.cmdStar.Size = New System.Drawing.Size(144, 20)
        Me.cmdStar.TabIndex = 1
        Me.cmdStar.Text = "Update from STAR"
        Me.cmdStar.UseVisualStyleBackColor = true
        '
        'Label56
        '
        Me.Label56.AutoSize = true
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(23, 8)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(148, 14)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "Star Courses Attended"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Panel7.Controls.Add(Me.cmdGateway)
        Me.Panel7.Controls.Add(Me.Label57)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 179)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(593, 24)
        Me.Panel7.TabIndex = 1
        '
        'cmdGateway
        '
        Me.cmdGateway.Location = New System.Drawing.Point(446, 2)
        Me.cmdGateway.Name = "cmdGateway"
        Me.cmdGateway.Size = New System.Drawing.Size(144, 21)
        Me.cmdGateway.TabIndex = 2
        Me.cmdGateway.Text = "Update from Gateway"
        Me.cmdGateway.UseVisualStyleBackColor = true
        '
        'Label57
        '
        Me.Label57.AutoSize = true
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(24, 5)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(212, 14)
        Me.Label57.TabIndex = 1
        Me.Label57.Text = "Gateway Placements and Courses"
        '
        'grdStar
        '
        Me.grdStar.AllowUserSort = true
        Me.grdStar.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grdStar.CheckedImage = CType(resources.GetObject("grdStar.CheckedImage"),System.Drawing.Bitmap)
        Me.grdStar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdStar.Location = New System.Drawing.Point(3, 29)
        Me.grdStar.Name = "grdStar"
        Me.grdStar.Size = New System.Drawing.Size(587, 147)
        Me.grdStar.TabIndex = 3
        Me.grdStar.UncheckedImage = CType(resources.GetObject("grdStar.UncheckedImage"),System.Drawing.Bitmap)
        '
        'grdGateway
        '
        Me.grdGateway.AllowUserSort = true
        Me.grdGateway.CheckedImage = CType(resources.GetObject("grdGateway.CheckedImage"),System.Drawing.Bitmap)
        Me.grdGateway.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdGateway.Location = New System.Drawing.Point(3, 203)
        Me.grdGateway.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.grdGateway.Name = "grdGateway"
        Me.grdGateway.Size = New System.Drawing.Size(587, 120)
        Me.grdGateway.TabIndex = 4
        Me.grdGateway.UncheckedImage = CType(resources.GetObject("grdGateway.UncheckedImage"),System.Drawing.Bitmap)
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Panel8.Controls.Add(Me.Label59)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 421)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(593, 24)
        Me.Panel8.TabIndex = 5
        '
        'Label59
        '
        Me.Label59.AutoSize = true
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(24, 4)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(153, 14)
        Me.Label59.TabIndex = 2
        Me.Label59.Text = "Other Work Experiences"
        '
        'grdGWCourses
        '
        Me.grdGWCourses.AllowUserSort = true
        Me.grdGWCourses.CheckedImage = CType(resources.GetObject("grdGWCourses.CheckedImage"),System.Drawing.Bitmap)
        Me.grdGWCourses.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdGWCourses.Location = New System.Drawing.Point(3, 323)
        Me.grdGWCourses.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.grdGWCourses.Name = "grdGWCourses"
        Me.grdGWCourses.Size = New System.Drawing.Size(587, 98)
        Me.grdGWCourses.TabIndex = 6
        Me.grdGWCourses.UncheckedImage = CType(resources.GetObject("grdGWCourses.UncheckedImage"),System.Drawing.Bitmap)
        '
        'grdOtherWork
        '
        Me.grdOtherWork.AllowUserSort = true
        Me.grdOtherWork.CheckedImage = CType(resources.GetObject("grdOtherWork.CheckedImage"),System.Drawing.Bitmap)
        Me.grdOtherWork.Dock = System.Windows.Forms.DockStyle.Top
        Me.grdOtherWork.Location = New System.Drawing.Point(3, 448)
        Me.grdOtherWork.Name = "grdOtherWork"
        Me.grdOtherWork.Size = New System.Drawing.Size(587, 130)
        Me.grdOtherWork.TabIndex = 7
        Me.grdOtherWork.UncheckedImage = CType(resources.GetObject("grdOtherWork.UncheckedImage"),System.Drawing.Bitmap)
        '
        'TabPage29
        '
        Me.TabPage29.Controls.Add(Me.TableLayoutPanel16)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Size = New System.Drawing.Size(593, 623)
        Me.TabPage29.TabIndex = 17
        Me.TabPage29.Text = "Year 9"
        Me.TabPage29.UseVisualStyleBackColor = true
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 1
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.TableLayoutPanel16.Controls.Add(Me.Panel39, 0, 1)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 3
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(593, 623)
        Me.TableLayoutPanel16.TabIndex = 2
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.TabControl8)
        Me.Panel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel39.Location = New System.Drawing.Point(0, 20)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(593, 553)
        Me.Panel39.TabIndex = 0
        '
        'TabControl8
        '
        Me.TabControl8.Controls.Add(Me.TabPage30)
        Me.TabControl8.Controls.Add(Me.TabPage31)
        Me.TabControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl8.Location = New System.Drawing.Point(0, 0)
        Me.TabControl8.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl8.Name = "TabControl8"
        Me.TabControl8.Padding = New System.Drawing.Point(12, 6)
        Me.TabControl8.SelectedIndex = 0
        Me.TabControl8.Size = New System.Drawing.Size(593, 553)
        Me.TabControl8.TabIndex = 0
        '
        'TabPage30
        '
        Me.TabPage30.Controls.Add(Me.txtDest9)
        Me.TabPage30.Controls.Add(Me.Label108)
        Me.TabPage30.Controls.Add(Me.Label124)
        Me.TabPage30.Controls.Add(Me.lstValues9)
        Me.TabPage30.Controls.Add(Me.cmdCopyx89)
        Me.TabPage30.Controls.Add(Me.cmdCopyx86)
        Me.TabPage30.Controls.Add(Me.cmdCopyx85)
        Me.TabPage30.Controls.Add(Me.cmdCopyx84)
        Me.TabPage30.Controls.Add(Me.cmdCopyx83)
        Me.TabPage30.Controls.Add(Me.cmdCopyx82)
        Me.TabPage30.Controls.Add(Me.cmdCopyx81)
        Me.TabPage30.Controls.Add(Me.lstSkills9)
        Me.TabPage30.Controls.Add(Me.Label39)
        Me.TabPage30.Controls.Add(Me.lstBestsubs9)
        Me.TabPage30.Controls.Add(Me.lstFavsubs9)
        Me.TabPage30.Controls.Add(Me.txtQualities9)
        Me.TabPage30.Controls.Add(Me.txtIdeas9)
        Me.TabPage30.Controls.Add(Me.Label40)
        Me.TabPage30.Controls.Add(Me.Label41)
        Me.TabPage30.Controls.Add(Me.Label42)
        Me.TabPage30.Controls.Add(Me.Label43)
        Me.TabPage30.Controls.Add(Me.lstInterests9)
        Me.TabPage30.Controls.Add(Me.Label45)
        Me.TabPage30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage30.Location = New System.Drawing.Point(4, 31)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage30.Size = New System.Drawing.Size(585, 518)
        Me.TabPage30.TabIndex = 0
        Me.TabPage30.Text = "Interest, Skills, Subjects etc"
        Me.TabPage30.UseVisualStyleBackColor = true
        '
        'txtDest9
        '
        Me.txtDest9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDest9.Location = New System.Drawing.Point(187, 421)
        Me.txtDest9.MaxLength = 40
        Me.txtDest9.Name = "txtDest9"
        Me.txtDest9.Size = New System.Drawing.Size(357, 23)
        Me.txtDest9.TabIndex = 115
        '
        'Label108
        '
        Me.Label108.AutoSize = true
        Me.Label108.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(22, 424)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(120, 16)
        Me.Label108.TabIndex = 114
        Me.Label108.Text = "Planned Destination" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label124
        '
        Me.Label124.AutoSize = true
        Me.Label124.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(20, 341)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(157, 32)
        Me.Label124.TabIndex = 113
        Me.Label124.Text = "Ideas and Thoughts about" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "possible career paths" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lstValues9
        '
        Me.lstValues9.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstValues9.FormattingEnabled = true
        Me.lstValues9.IntegralHeight = false
        Me.lstValues9.ItemHeight = 14
        Me.lstValues9.Location = New System.Drawing.Point(281, 241)
        Me.lstValues9.Name = "lstValues9"
        Me.lstValues9.Size = New System.Drawing.Size(263, 72)
        Me.lstValues9.TabIndex = 101
        '
        'cmdCopyx89
        '
        Me.cmdCopyx89.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx89.Location = New System.Drawing.Point(22, 376)
        Me.cmdCopyx89.Name = "cmdCopyx89"
        Me.cmdCopyx89.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx89.TabIndex = 100
        Me.cmdCopyx89.Text = "Copy from Yr 8"
        Me.cmdCopyx89.UseVisualStyleBackColor = true
        '
        'cmdCopyx86
        '
        Me.cmdCopyx86.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx86.Location = New System.Drawing.Point(449, 219)
        Me.cmdCopyx86.Name = "cmdCopyx86"
        Me.cmdCopyx86.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx86.TabIndex = 99
        Me.cmdCopyx86.Text = "Copy from Yr 8"
        Me.cmdCopyx86.UseVisualStyleBackColor = true
        '
        'cmdCopyx85
        '
        Me.cmdCopyx85.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx85.Location = New System.Drawing.Point(174, 219)
        Me.cmdCopyx85.Name = "cmdCopyx85"
        Me.cmdCopyx85.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx85.TabIndex = 98
        Me.cmdCopyx85.Text = "Copy from Yr 8"
        Me.cmdCopyx85.UseVisualStyleBackColor = true
        '
        'cmdCopyx84
        '
        Me.cmdCopyx84.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx84.Location = New System.Drawing.Point(449, 113)
        Me.cmdCopyx84.Name = "cmdCopyx84"
        Me.cmdCopyx84.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx84.TabIndex = 97
        Me.cmdCopyx84.Text = "Copy from Yr 8"
        Me.cmdCopyx84.UseVisualStyleBackColor = true
        '
        'cmdCopyx83
        '
        Me.cmdCopyx83.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx83.Location = New System.Drawing.Point(171, 113)
        Me.cmdCopyx83.Name = "cmdCopyx83"
        Me.cmdCopyx83.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx83.TabIndex = 96
        Me.cmdCopyx83.Text = "Copy from Yr 8"
        Me.cmdCopyx83.UseVisualStyleBackColor = true
        '
        'cmdCopyx82
        '
        Me.cmdCopyx82.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx82.Location = New System.Drawing.Point(449, 12)
        Me.cmdCopyx82.Name = "cmdCopyx82"
        Me.cmdCopyx82.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx82.TabIndex = 95
        Me.cmdCopyx82.Text = "Copy from Yr 8"
        Me.cmdCopyx82.UseVisualStyleBackColor = true
        '
        'cmdCopyx81
        '
        Me.cmdCopyx81.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopyx81.Location = New System.Drawing.Point(171, 12)
        Me.cmdCopyx81.Name = "cmdCopyx81"
        Me.cmdCopyx81.Size = New System.Drawing.Size(95, 22)
        Me.cmdCopyx81.TabIndex = 94
        Me.cmdCopyx81.Text = "Copy from Yr 8"
        Me.cmdCopyx81.UseVisualStyleBackColor = true
        '
        'lstSkills9
        '
        Me.lstSkills9.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkills9.FormattingEnabled = true
        Me.lstSkills9.ItemHeight = 14
        Me.lstSkills9.Location = New System.Drawing.Point(281, 39)
        Me.lstSkills9.Name = "lstSkills9"
        Me.lstSkills9.Size = New System.Drawing.Size(263, 60)
        Me.lstSkills9.TabIndex = 93
        '
        'Label39
        '
        Me.Label39.AutoSize = true
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(283, 14)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(37, 16)
        Me.Label39.TabIndex = 92
        Me.Label39.Text = "Skills" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lstBestsubs9
        '
        Me.lstBestsubs9.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBestsubs9.FormattingEnabled = true
        Me.lstBestsubs9.ItemHeight = 14
        Me.lstBestsubs9.Location = New System.Drawing.Point(281, 139)
        Me.lstBestsubs9.Name = "lstBestsubs9"
        Me.lstBestsubs9.Size = New System.Drawing.Size(263, 60)
        Me.lstBestsubs9.TabIndex = 91
        '
        'lstFavsubs9
        '
        Me.lstFavsubs9.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFavsubs9.FormattingEnabled = true
        Me.lstFavsubs9.ItemHeight = 14
        Me.lstFavsubs9.Location = New System.Drawing.Point(25, 139)
        Me.lstFavsubs9.Name = "lstFavsubs9"
        Me.lstFavsubs9.Size = New System.Drawing.Size(241, 60)
        Me.lstFavsubs9.TabIndex = 90
        '
        'txtQualities9
        '
        Me.txtQualities9.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQualities9.Location = New System.Drawing.Point(25, 242)
        Me.txtQualities9.Multiline = true
        Me.txtQualities9.Name = "txtQualities9"
        Me.txtQualities9.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQualities9.Size = New System.Drawing.Size(244, 71)
        Me.txtQualities9.TabIndex = 88
        '
        'txtIdeas9
        '
        Me.txtIdeas9.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdeas9.Location = New System.Drawing.Point(187, 342)
        Me.txtIdeas9.Multiline = true
        Me.txtIdeas9.Name = "txtIdeas9"
        Me.txtIdeas9.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIdeas9.Size = New System.Drawing.Size(357, 69)
        Me.txtIdeas9.TabIndex = 87
        '
        'Label40
        '
        Me.Label40.AutoSize = true
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(283, 225)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(46, 16)
        Me.Label40.TabIndex = 86
        Me.Label40.Text = "Values" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label41
        '
        Me.Label41.AutoSize = true
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(22, 222)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(141, 16)
        Me.Label41.TabIndex = 85
        Me.Label41.Text = "Qualities and Strengths" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label42
        '
        Me.Label42.AutoSize = true
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(293, 111)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(85, 16)
        Me.Label42.TabIndex = 84
        Me.Label42.Text = "Best Subjects" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label43
        '
        Me.Label43.AutoSize = true
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(22, 116)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(114, 16)
        Me.Label43.TabIndex = 83
        Me.Label43.Text = "Favourite Subjects" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lstInterests9
        '
        Me.lstInterests9.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstInterests9.FormattingEnabled = true
        Me.lstInterests9.ItemHeight = 14
        Me.lstInterests9.Location = New System.Drawing.Point(22, 39)
        Me.lstInterests9.Name = "lstInterests9"
        Me.lstInterests9.Size = New System.Drawing.Size(244, 60)
        Me.lstInterests9.TabIndex = 81
        '
        'Label45
        '
        Me.Label45.AutoSize = true
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(19, 15)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(58, 16)
        Me.Label45.TabIndex = 80
        Me.Label45.Text = "Interests" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage31
        '
        Me.TabPage31.Controls.Add(Me.TableLayoutPanel17)
        Me.TabPage31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage31.Location = New System.Drawing.Point(4, 31)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Padding = New System.Windows.Forms.Padding(3)
    End Sub

End Class
