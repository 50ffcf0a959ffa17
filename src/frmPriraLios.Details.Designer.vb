Partial Class frmPriraLios
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeDetails()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPriraLios))
        Me.cpp1.ToolBar.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.c1pBtnFileOpen1, Me.c1pBtnFileSave1, Me.c1pBtnFilePrint1, Me.c1pBtnPageSetup1, Me.c1pBtnReflow1, Me.c1pBtnStop1, Me.c1pBtnDocInfo1, Me.c1pBtnSeparator1, Me.c1pBtnShowNavigationBar1, Me.c1pBtnSeparator2, Me.c1pBtnMouseHand1, Me.c1pBtnMouseZoom1, Me.c1pBtnMouseZoomOut1, Me.c1pBtnMouseSelect1, Me.c1pBtnFindText1, Me.c1pBtnSeparator3, Me.c1pBtnGoFirst1, Me.c1pBtnGoPrev1, Me.c1pBtnGoNext1, Me.c1pBtnGoLast1, Me.c1pBtnSeparator4, Me.c1pBtnHistoryPrev1, Me.c1pBtnHistoryNext1, Me.c1pBtnSeparator5, Me.c1pBtnZoomOut1, Me.c1pBtnZoomIn1, Me.c1pBtnSeparator6, Me.c1pBtnViewActualSize1, Me.c1pBtnViewFullPage1, Me.c1pBtnViewPageWidth1, Me.c1pBtnViewTwoPages1, Me.c1pBtnViewFourPages1, Me.c1pBtnSeparator7, Me.c1pBtnHelp1})
        Me.cpp1.ToolBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cpp1.ToolBar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpp1.Visible = False
        Me.cpd1.C1DPageSettings = "color:True;landscape:False;margins:100,100,100,100;papersize:827,1169,QQA0ACAAMgAx" & _
            "ADAAIAB4ACAAMgA5ADcAIABtAG0A"
        Me.cpd1.ColumnSpacingStr = "0.5in"
        Me.cpd1.ColumnSpacingUnit.DefaultType = True
        Me.cpd1.ColumnSpacingUnit.UnitValue = "0.5in"
        Me.cpd1.DefaultUnit = CType(3, C1.C1PrintDocument.UnitTypeEnum)
        Me.cpd1.DocumentName = ""
        '
        'c1pBtnFileOpen1
        '
        Me.c1pBtnFileOpen1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.LoadDocument
        Me.c1pBtnFileOpen1.ImageIndex = 0
        Me.c1pBtnFileOpen1.Name = "c1pBtnFileOpen1"
        Me.c1pBtnFileOpen1.ToolTipText = "File Open"
        '
        'c1pBtnFileSave1
        '
        Me.c1pBtnFileSave1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.SaveDocument
        Me.c1pBtnFileSave1.ImageIndex = 1
        Me.c1pBtnFileSave1.Name = "c1pBtnFileSave1"
        Me.c1pBtnFileSave1.ToolTipText = "File Save"
        '
        'c1pBtnFilePrint1
        '
        Me.c1pBtnFilePrint1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.PrintDocument
        Me.c1pBtnFilePrint1.ImageIndex = 2
        Me.c1pBtnFilePrint1.Name = "c1pBtnFilePrint1"
        Me.c1pBtnFilePrint1.ToolTipText = "Print"
        '
        'c1pBtnPageSetup1
        '
        Me.c1pBtnPageSetup1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.PageSetup
        Me.c1pBtnPageSetup1.ImageIndex = 3
        Me.c1pBtnPageSetup1.Name = "c1pBtnPageSetup1"
        Me.c1pBtnPageSetup1.ToolTipText = "Page Setup"
        '
        'c1pBtnReflow1
        '
        Me.c1pBtnReflow1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.Reflow
        Me.c1pBtnReflow1.ImageIndex = 4
        Me.c1pBtnReflow1.Name = "c1pBtnReflow1"
        Me.c1pBtnReflow1.ToolTipText = "Reflow"
        '
        'c1pBtnStop1
        '
        Me.c1pBtnStop1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.StopProcess
        Me.c1pBtnStop1.ImageIndex = 5
        Me.c1pBtnStop1.Name = "c1pBtnStop1"
        Me.c1pBtnStop1.ToolTipText = "Stop"
        Me.c1pBtnStop1.Visible = False
        '
        'c1pBtnDocInfo1
        '
        Me.c1pBtnDocInfo1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.DocumentInfo
        Me.c1pBtnDocInfo1.ImageIndex = 26
        Me.c1pBtnDocInfo1.Name = "c1pBtnDocInfo1"
        Me.c1pBtnDocInfo1.ToolTipText = "Document information"
        '
        'c1pBtnSeparator1
        '
        Me.c1pBtnSeparator1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.c1pBtnSeparator1.Name = "c1pBtnSeparator1"
        Me.c1pBtnSeparator1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'c1pBtnShowNavigationBar1
        '
        Me.c1pBtnShowNavigationBar1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ShowNavigationBar
        Me.c1pBtnShowNavigationBar1.ImageIndex = 6
        Me.c1pBtnShowNavigationBar1.Name = "c1pBtnShowNavigationBar1"
        Me.c1pBtnShowNavigationBar1.Pushed = True
        Me.c1pBtnShowNavigationBar1.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.c1pBtnShowNavigationBar1.ToolTipText = "Show Navigation Bar"
        '
        'c1pBtnSeparator2
        '
        Me.c1pBtnSeparator2.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.c1pBtnSeparator2.Name = "c1pBtnSeparator2"
        Me.c1pBtnSeparator2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'c1pBtnMouseHand1
        '
        Me.c1pBtnMouseHand1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.MouseToolHand
        Me.c1pBtnMouseHand1.ImageIndex = 7
        Me.c1pBtnMouseHand1.Name = "c1pBtnMouseHand1"
        Me.c1pBtnMouseHand1.Pushed = True
        Me.c1pBtnMouseHand1.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.c1pBtnMouseHand1.ToolTipText = "Hand Tool"
        '
        'c1pBtnMouseZoom1
        '
        Me.c1pBtnMouseZoom1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.MouseToolMagnifier
        Me.c1pBtnMouseZoom1.ImageIndex = 8
        Me.c1pBtnMouseZoom1.Name = "c1pBtnMouseZoom1"
        Me.c1pBtnMouseZoom1.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.c1pBtnMouseZoom1.ToolTipText = "Zoom In Tool"
        '
        'c1pBtnMouseZoomOut1
        '
        Me.c1pBtnMouseZoomOut1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.MouseToolZoomOut
        Me.c1pBtnMouseZoomOut1.ImageIndex = 25
        Me.c1pBtnMouseZoomOut1.Name = "c1pBtnMouseZoomOut1"
        Me.c1pBtnMouseZoomOut1.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.c1pBtnMouseZoomOut1.ToolTipText = "Zoom Out Tool"
        Me.c1pBtnMouseZoomOut1.Visible = False
        '
        'c1pBtnMouseSelect1
        '
        Me.c1pBtnMouseSelect1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.MouseToolSelect
        Me.c1pBtnMouseSelect1.ImageIndex = 9
        Me.c1pBtnMouseSelect1.Name = "c1pBtnMouseSelect1"
        Me.c1pBtnMouseSelect1.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.c1pBtnMouseSelect1.ToolTipText = "Select Text"
        '
        'c1pBtnFindText1
        '
        Me.c1pBtnFindText1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.FindText
        Me.c1pBtnFindText1.ImageIndex = 10
        Me.c1pBtnFindText1.Name = "c1pBtnFindText1"
        Me.c1pBtnFindText1.ToolTipText = "Find Text"
        '
        'c1pBtnSeparator3
        '
        Me.c1pBtnSeparator3.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.c1pBtnSeparator3.Name = "c1pBtnSeparator3"
        Me.c1pBtnSeparator3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'c1pBtnGoFirst1
        '
        Me.c1pBtnGoFirst1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.FirstPage
        Me.c1pBtnGoFirst1.Enabled = False
        Me.c1pBtnGoFirst1.ImageIndex = 11
        Me.c1pBtnGoFirst1.Name = "c1pBtnGoFirst1"
        Me.c1pBtnGoFirst1.ToolTipText = "First Page"
        '
        'c1pBtnGoPrev1
        '
        Me.c1pBtnGoPrev1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.PreviousPage
        Me.c1pBtnGoPrev1.Enabled = False
        Me.c1pBtnGoPrev1.ImageIndex = 12
        Me.c1pBtnGoPrev1.Name = "c1pBtnGoPrev1"
        Me.c1pBtnGoPrev1.ToolTipText = "Previous Page"
        '
        'c1pBtnGoNext1
        '
        Me.c1pBtnGoNext1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.NextPage
        Me.c1pBtnGoNext1.ImageIndex = 13
        Me.c1pBtnGoNext1.Name = "c1pBtnGoNext1"
        Me.c1pBtnGoNext1.ToolTipText = "Next Page"
        '
        'c1pBtnGoLast1
        '
        Me.c1pBtnGoLast1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.LastPage
        Me.c1pBtnGoLast1.ImageIndex = 14
        Me.c1pBtnGoLast1.Name = "c1pBtnGoLast1"
        Me.c1pBtnGoLast1.ToolTipText = "Last Page"
        '
        'c1pBtnSeparator4
        '
        Me.c1pBtnSeparator4.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.c1pBtnSeparator4.Name = "c1pBtnSeparator4"
        Me.c1pBtnSeparator4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'c1pBtnHistoryPrev1
        '
        Me.c1pBtnHistoryPrev1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.PreviousView
        Me.c1pBtnHistoryPrev1.Enabled = False
        Me.c1pBtnHistoryPrev1.ImageIndex = 15
        Me.c1pBtnHistoryPrev1.Name = "c1pBtnHistoryPrev1"
        Me.c1pBtnHistoryPrev1.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.c1pBtnHistoryPrev1.ToolTipText = "Previous View"
        '
        'c1pBtnHistoryNext1
        '
        Me.c1pBtnHistoryNext1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.NextView
        Me.c1pBtnHistoryNext1.Enabled = False
        Me.c1pBtnHistoryNext1.ImageIndex = 16
        Me.c1pBtnHistoryNext1.Name = "c1pBtnHistoryNext1"
        Me.c1pBtnHistoryNext1.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.c1pBtnHistoryNext1.ToolTipText = "Next View"
        '
        'c1pBtnSeparator5
        '
        Me.c1pBtnSeparator5.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.c1pBtnSeparator5.Name = "c1pBtnSeparator5"
        Me.c1pBtnSeparator5.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.c1pBtnSeparator5.Visible = False
        '
        'c1pBtnZoomOut1
        '
        Me.c1pBtnZoomOut1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ZoomOut
        Me.c1pBtnZoomOut1.ImageIndex = 17
        Me.c1pBtnZoomOut1.Name = "c1pBtnZoomOut1"
        Me.c1pBtnZoomOut1.ToolTipText = "Zoom Out"
        Me.c1pBtnZoomOut1.Visible = False
        '
        'c1pBtnZoomIn1
        '
        Me.c1pBtnZoomIn1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ZoomIn
        Me.c1pBtnZoomIn1.ImageIndex = 18
        Me.c1pBtnZoomIn1.Name = "c1pBtnZoomIn1"
        Me.c1pBtnZoomIn1.ToolTipText = "Zoom In"
        Me.c1pBtnZoomIn1.Visible = False
        '
        'c1pBtnSeparator6
        '
        Me.c1pBtnSeparator6.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.c1pBtnSeparator6.Name = "c1pBtnSeparator6"
        Me.c1pBtnSeparator6.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.c1pBtnSeparator6.Visible = False
        '
        'c1pBtnViewActualSize1
        '
        Me.c1pBtnViewActualSize1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewActualSize
        Me.c1pBtnViewActualSize1.ImageIndex = 19
        Me.c1pBtnViewActualSize1.Name = "c1pBtnViewActualSize1"
        Me.c1pBtnViewActualSize1.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.c1pBtnViewActualSize1.ToolTipText = "Actual Size"
        '
        'c1pBtnViewFullPage1
        '
        Me.c1pBtnViewFullPage1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewFullPage
        Me.c1pBtnViewFullPage1.ImageIndex = 20
        Me.c1pBtnViewFullPage1.Name = "c1pBtnViewFullPage1"
        Me.c1pBtnViewFullPage1.Pushed = True
        Me.c1pBtnViewFullPage1.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.c1pBtnViewFullPage1.ToolTipText = "Full Page"
        '
        'c1pBtnViewPageWidth1
        '
        Me.c1pBtnViewPageWidth1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewPageWidth
        Me.c1pBtnViewPageWidth1.ImageIndex = 21
        Me.c1pBtnViewPageWidth1.Name = "c1pBtnViewPageWidth1"
        Me.c1pBtnViewPageWidth1.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.c1pBtnViewPageWidth1.ToolTipText = "Page Width"
        '
        'c1pBtnViewTwoPages1
        '
        Me.c1pBtnViewTwoPages1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewTwoPages
        Me.c1pBtnViewTwoPages1.ImageIndex = 22
        Me.c1pBtnViewTwoPages1.Name = "c1pBtnViewTwoPages1"
        Me.c1pBtnViewTwoPages1.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.c1pBtnViewTwoPages1.ToolTipText = "Two Pages"
        '
        'c1pBtnViewFourPages1
        '
        Me.c1pBtnViewFourPages1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewFourPages
        Me.c1pBtnViewFourPages1.ImageIndex = 23
        Me.c1pBtnViewFourPages1.Name = "c1pBtnViewFourPages1"
        Me.c1pBtnViewFourPages1.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.c1pBtnViewFourPages1.ToolTipText = "Four Pages"
        '
        'c1pBtnSeparator7
        '
        Me.c1pBtnSeparator7.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.c1pBtnSeparator7.Name = "c1pBtnSeparator7"
        Me.c1pBtnSeparator7.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.c1pBtnSeparator7.Visible = False
        '
        'c1pBtnHelp1
        '
        Me.c1pBtnHelp1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ShowHelp
        Me.c1pBtnHelp1.ImageIndex = 24
        Me.c1pBtnHelp1.Name = "c1pBtnHelp1"
        Me.c1pBtnHelp1.ToolTipText = "Help"
        Me.c1pBtnHelp1.Visible = False
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(126, 592)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(100, 26)
        Me.cmdNext.TabIndex = 59
        Me.cmdNext.Text = "Next student"
        Me.cmdNext.UseVisualStyleBackColor = True
        Me.cmdNext.Visible = False
        '
        'cmdBack
        '
        Me.cmdBack.Location = New System.Drawing.Point(16, 592)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(100, 26)
        Me.cmdBack.TabIndex = 58
        Me.cmdBack.Text = "Previous student"
        Me.cmdBack.UseVisualStyleBackColor = True
        Me.cmdBack.Visible = False
        '
        'cmdExport4CV
        '
        Me.cmdExport4CV.Location = New System.Drawing.Point(16, 562)
        Me.cmdExport4CV.Name = "cmdExport4CV"
        Me.cmdExport4CV.Size = New System.Drawing.Size(210, 24)
        Me.cmdExport4CV.TabIndex = 57
        Me.cmdExport4CV.Text = "Export text for CV"
        Me.cmdExport4CV.UseVisualStyleBackColor = True
        Me.cmdExport4CV.Visible = False
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(14, 538)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(213, 20)
        Me.cmdDelete.TabIndex = 55
        Me.cmdDelete.Text = "Remove this student"
        Me.cmdDelete.UseVisualStyleBackColor = True
        Me.cmdDelete.Visible = False
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(35, 509)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(178, 23)
        Me.cmdAdd.TabIndex = 51
        Me.cmdAdd.Text = "Add a new student"
        Me.cmdAdd.UseVisualStyleBackColor = True
        Me.cmdAdd.Visible = False
        '
        'cmdMUSACUpdate
        '
        Me.cmdMUSACUpdate.Location = New System.Drawing.Point(14, 509)
        Me.cmdMUSACUpdate.Name = "cmdMUSACUpdate"
        Me.cmdMUSACUpdate.Size = New System.Drawing.Size(213, 23)
        Me.cmdMUSACUpdate.TabIndex = 54
        Me.cmdMUSACUpdate.Text = "Update this student from MUSAC"
        Me.cmdMUSACUpdate.UseVisualStyleBackColor = True
        Me.cmdMUSACUpdate.Visible = False
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Location = New System.Drawing.Point(72, 493)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(0, 13)
        Me.lblPassword.TabIndex = 53
        Me.lblPassword.Visible = False
        '
        'btnSend
        '
        Me.btnSend.Location = New System.Drawing.Point(3, 585)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(48, 29)
        Me.btnSend.TabIndex = 52
        Me.btnSend.Text = "Send"
        Me.btnSend.UseVisualStyleBackColor = True
        Me.btnSend.Visible = False
        '
        'wb1
        '
        Me.wb1.Location = New System.Drawing.Point(188, 415)
        Me.wb1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb1.Name = "wb1"
        Me.wb1.Size = New System.Drawing.Size(39, 28)
        Me.wb1.TabIndex = 50
        Me.wb1.Visible = False
        '
        'cmdEmail
        '
        Me.cmdEmail.Location = New System.Drawing.Point(49, 385)
        Me.cmdEmail.Name = "cmdEmail"
        Me.cmdEmail.Size = New System.Drawing.Size(41, 22)
        Me.cmdEmail.TabIndex = 49
        Me.cmdEmail.Text = "Send"
        Me.cmdEmail.UseVisualStyleBackColor = True
        Me.cmdEmail.Visible = False
        '
        'cmdPassword
        '
        Me.cmdPassword.Location = New System.Drawing.Point(216, 479)
        Me.cmdPassword.Name = "cmdPassword"
        Me.cmdPassword.Size = New System.Drawing.Size(17, 21)
        Me.cmdPassword.TabIndex = 48
        Me.cmdPassword.TabStop = False
        Me.cmdPassword.Text = "?"
        Me.cmdPassword.UseVisualStyleBackColor = True
        '
        'cmbEthnicity
        '
        Me.cmbEthnicity.FormattingEnabled = True
        Me.cmbEthnicity.Location = New System.Drawing.Point(93, 200)
        Me.cmbEthnicity.MaxLength = 50
        Me.cmbEthnicity.Name = "cmbEthnicity"
        Me.cmbEthnicity.Size = New System.Drawing.Size(141, 21)
        Me.cmbEthnicity.TabIndex = 9
        '
        'cmbGender
        '
        Me.cmbGender.FormattingEnabled = True
        Me.cmbGender.Items.AddRange(New Object() {"Male", "Female", "Unknown"})
        Me.cmbGender.Location = New System.Drawing.Point(93, 151)
        Me.cmbGender.MaxLength = 10
        Me.cmbGender.Name = "cmbGender"
        Me.cmbGender.Size = New System.Drawing.Size(141, 21)
        Me.cmbGender.TabIndex = 7
        '
        'lblSMSNumber
        '
        Me.lblSMSNumber.AutoSize = True
        Me.lblSMSNumber.Location = New System.Drawing.Point(92, 415)
        Me.lblSMSNumber.Name = "lblSMSNumber"
        Me.lblSMSNumber.Size = New System.Drawing.Size(70, 13)
        Me.lblSMSNumber.TabIndex = 45
        Me.lblSMSNumber.Text = "SMS Number"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(92, 480)
        Me.txtPassword.MaxLength = 10
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(121, 20)
        Me.txtPassword.TabIndex = 19
        '
        'txtLogon
        '
        Me.txtLogon.Location = New System.Drawing.Point(92, 456)
        Me.txtLogon.MaxLength = 30
        Me.txtLogon.Name = "txtLogon"
        Me.txtLogon.Size = New System.Drawing.Size(141, 20)
        Me.txtLogon.TabIndex = 18
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(92, 386)
        Me.txtEmail.MaxLength = 50
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(141, 20)
        Me.txtEmail.TabIndex = 17
        '
        'txtCellphone
        '
        Me.txtCellphone.Location = New System.Drawing.Point(92, 362)
        Me.txtCellphone.MaxLength = 30
        Me.txtCellphone.Name = "txtCellphone"
        Me.txtCellphone.Size = New System.Drawing.Size(141, 20)
        Me.txtCellphone.TabIndex = 16
        '
        'txtHomephone
        '
        Me.txtHomephone.Location = New System.Drawing.Point(92, 338)
        Me.txtHomephone.MaxLength = 30
        Me.txtHomephone.Name = "txtHomephone"
        Me.txtHomephone.Size = New System.Drawing.Size(141, 20)
        Me.txtHomephone.TabIndex = 15
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(11, 459)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(37, 13)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "Logon"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(11, 415)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(70, 13)
        Me.Label23.TabIndex = 31
        Me.Label23.Text = "SMS Number"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(11, 483)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 13)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = "Password"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(11, 437)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(209, 13)
        Me.Label21.TabIndex = 29
        Me.Label21.Text = "Student Access to Future Indicative"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(11, 389)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 13)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "Email"
        '
        'txtPostcode
        '
        Me.txtPostcode.Location = New System.Drawing.Point(93, 314)
        Me.txtPostcode.MaxLength = 4
        Me.txtPostcode.Name = "txtPostcode"
        Me.txtPostcode.Size = New System.Drawing.Size(141, 20)
        Me.txtPostcode.TabIndex = 14
        '
        'txtAddress4
        '
        Me.txtAddress4.Location = New System.Drawing.Point(93, 288)
        Me.txtAddress4.MaxLength = 50
        Me.txtAddress4.Name = "txtAddress4"
        Me.txtAddress4.Size = New System.Drawing.Size(141, 20)
        Me.txtAddress4.TabIndex = 13
        '
        'txtAddress3
        '
        Me.txtAddress3.Location = New System.Drawing.Point(93, 267)
        Me.txtAddress3.MaxLength = 50
        Me.txtAddress3.Name = "txtAddress3"
        Me.txtAddress3.Size = New System.Drawing.Size(141, 20)
        Me.txtAddress3.TabIndex = 12
        '
        'txtAddress2
        '
        Me.txtAddress2.Location = New System.Drawing.Point(93, 246)
        Me.txtAddress2.MaxLength = 50
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(141, 20)
        Me.txtAddress2.TabIndex = 11
        '
        'txtAddress1
        '
        Me.txtAddress1.Location = New System.Drawing.Point(93, 225)
        Me.txtAddress1.MaxLength = 50
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(141, 20)
        Me.txtAddress1.TabIndex = 10
        '
        'txtDOB
        '
        Me.txtDOB.Location = New System.Drawing.Point(93, 176)
        Me.txtDOB.MaxLength = 10
        Me.txtDOB.Name = "txtDOB"
        Me.txtDOB.Size = New System.Drawing.Size(141, 20)
        Me.txtDOB.TabIndex = 8
        '
        'txtClass
        '
        Me.txtClass.Location = New System.Drawing.Point(93, 128)
        Me.txtClass.MaxLength = 6
        Me.txtClass.Name = "txtClass"
        Me.txtClass.Size = New System.Drawing.Size(55, 20)
        Me.txtClass.TabIndex = 6
        '
        'txtYear
        '
        Me.txtYear.Location = New System.Drawing.Point(93, 103)
        Me.txtYear.MaxLength = 2
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(141, 20)
        Me.txtYear.TabIndex = 5
        '
        'txtNSID
        '
        Me.txtNSID.Location = New System.Drawing.Point(93, 79)
        Me.txtNSID.MaxLength = 10
        Me.txtNSID.Name = "txtNSID"
        Me.txtNSID.Size = New System.Drawing.Size(141, 20)
        Me.txtNSID.TabIndex = 4
        '
        'txtPreferredname
        '
        Me.txtPreferredname.Location = New System.Drawing.Point(93, 55)
        Me.txtPreferredname.MaxLength = 30
        Me.txtPreferredname.Name = "txtPreferredname"
        Me.txtPreferredname.Size = New System.Drawing.Size(141, 20)
        Me.txtPreferredname.TabIndex = 3
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(11, 365)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 13)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Cell phone"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(11, 341)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(76, 13)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Phone number"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(11, 317)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(55, 13)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Post code"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(11, 228)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 13)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Address"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(11, 203)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 13)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Ethnicity"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(11, 179)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(66, 13)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Date of Birth"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(11, 156)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(42, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Gender"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(11, 132)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Class        Horz"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 84)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "NSID"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Preferred name"
        '
        'txtFirstnames
        '
        Me.txtFirstnames.Location = New System.Drawing.Point(93, 31)
        Me.txtFirstnames.MaxLength = 50
        Me.txtFirstnames.Name = "txtFirstnames"
        Me.txtFirstnames.Size = New System.Drawing.Size(141, 20)
        Me.txtFirstnames.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(11, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "First names"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Year"
        '
        'txtFamilyname
        '
        Me.txtFamilyname.Location = New System.Drawing.Point(93, 7)
        Me.txtFamilyname.MaxLength = 50
        Me.txtFamilyname.Name = "txtFamilyname"
        Me.txtFamilyname.Size = New System.Drawing.Size(141, 20)
        Me.txtFamilyname.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Family name"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.cmdPhotos)
        Me.Panel3.Controls.Add(Me.cmdYear14)
        Me.Panel3.Controls.Add(Me.cmdStandards)
        Me.Panel3.Controls.Add(Me.cmdDestination)
        Me.Panel3.Controls.Add(Me.cmdEvents)
        Me.Panel3.Controls.Add(Me.cmdWork)
        Me.Panel3.Controls.Add(Me.cmdCaregivers)
        Me.Panel3.Controls.Add(Me.cmdNotes)
        Me.Panel3.Controls.Add(Me.cmdSubjects)
        Me.Panel3.Controls.Add(Me.cmdSensitive)
        Me.Panel3.Controls.Add(Me.cmdAppointments)
        Me.Panel3.Controls.Add(Me.cmdAllyears)
        Me.Panel3.Controls.Add(Me.cmdYear13)
        Me.Panel3.Controls.Add(Me.cmdYear12)
        Me.Panel3.Controls.Add(Me.cmdYear11)
        Me.Panel3.Controls.Add(Me.cmdYear10)
        Me.Panel3.Controls.Add(Me.cmdYear9)
        Me.Panel3.Controls.Add(Me.cmdYear8)
        Me.Panel3.Controls.Add(Me.cmdYear7)
        Me.Panel3.Controls.Add(Me.PictureBox2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(318, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(109, 649)
        Me.Panel3.TabIndex = 2
        '
        'cmdPhotos
        '
        Me.cmdPhotos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPhotos.Location = New System.Drawing.Point(5, 324)
        Me.cmdPhotos.Name = "cmdPhotos"
        Me.cmdPhotos.Size = New System.Drawing.Size(95, 28)
        Me.cmdPhotos.TabIndex = 19
        Me.cmdPhotos.Text = "Work Exprnce"
        Me.cmdPhotos.UseVisualStyleBackColor = True
        '
        'cmdYear14
        '
        Me.cmdYear14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdYear14.Location = New System.Drawing.Point(7, 208)
        Me.cmdYear14.Name = "cmdYear14"
        Me.cmdYear14.Size = New System.Drawing.Size(95, 28)
        Me.cmdYear14.TabIndex = 7
        Me.cmdYear14.Text = "Year 14"
        Me.cmdYear14.UseVisualStyleBackColor = True
        '
        'cmdStandards
        '
        Me.cmdStandards.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStandards.Location = New System.Drawing.Point(5, 354)
        Me.cmdStandards.Name = "cmdStandards"
        Me.cmdStandards.Size = New System.Drawing.Size(95, 28)
        Me.cmdStandards.TabIndex = 18
        Me.cmdStandards.Text = "NZQA Standards"
        Me.cmdStandards.UseVisualStyleBackColor = True
        '
        'cmdDestination
        '
        Me.cmdDestination.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDestination.Location = New System.Drawing.Point(6, 528)
        Me.cmdDestination.Name = "cmdDestination"
        Me.cmdDestination.Size = New System.Drawing.Size(95, 28)
        Me.cmdDestination.TabIndex = 17
        Me.cmdDestination.Text = "Destination"
        Me.cmdDestination.UseVisualStyleBackColor = True
        '
        'cmdEvents
        '
        Me.cmdEvents.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEvents.Location = New System.Drawing.Point(6, 383)
        Me.cmdEvents.Name = "cmdEvents"
        Me.cmdEvents.Size = New System.Drawing.Size(95, 28)
        Me.cmdEvents.TabIndex = 16
        Me.cmdEvents.Text = "Events"
        Me.cmdEvents.UseVisualStyleBackColor = True
        '
        'cmdWork
        '
        Me.cmdWork.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWork.Location = New System.Drawing.Point(6, 295)
        Me.cmdWork.Name = "cmdWork"
        Me.cmdWork.Size = New System.Drawing.Size(95, 28)
        Me.cmdWork.TabIndex = 15
        Me.cmdWork.Text = "Pathways"
        Me.cmdWork.UseVisualStyleBackColor = True
        '
        'cmdCaregivers
        '
        Me.cmdCaregivers.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCaregivers.Location = New System.Drawing.Point(6, 499)
        Me.cmdCaregivers.Name = "cmdCaregivers"
        Me.cmdCaregivers.Size = New System.Drawing.Size(95, 28)
        Me.cmdCaregivers.TabIndex = 13
        Me.cmdCaregivers.Text = "Caregivers"
        Me.cmdCaregivers.UseVisualStyleBackColor = True
        '
        'cmdNotes
        '
        Me.cmdNotes.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNotes.Location = New System.Drawing.Point(6, 441)
        Me.cmdNotes.Name = "cmdNotes"
        Me.cmdNotes.Size = New System.Drawing.Size(95, 28)
        Me.cmdNotes.TabIndex = 12
        Me.cmdNotes.Text = "General Notes"
        Me.cmdNotes.UseVisualStyleBackColor = True
        '
        'cmdSubjects
        '
        Me.cmdSubjects.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubjects.Location = New System.Drawing.Point(7, 266)
        Me.cmdSubjects.Name = "cmdSubjects"
        Me.cmdSubjects.Size = New System.Drawing.Size(95, 28)
        Me.cmdSubjects.TabIndex = 11
        Me.cmdSubjects.Text = "Subjects"
        Me.cmdSubjects.UseVisualStyleBackColor = True
        '
        'cmdSensitive
        '
        Me.cmdSensitive.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSensitive.Location = New System.Drawing.Point(6, 470)
        Me.cmdSensitive.Name = "cmdSensitive"
        Me.cmdSensitive.Size = New System.Drawing.Size(95, 28)
        Me.cmdSensitive.TabIndex = 10
        Me.cmdSensitive.Text = "Sensitive Info"
        Me.cmdSensitive.UseVisualStyleBackColor = True
        '
        'cmdAppointments
        '
        Me.cmdAppointments.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAppointments.Location = New System.Drawing.Point(6, 412)
        Me.cmdAppointments.Name = "cmdAppointments"
        Me.cmdAppointments.Size = New System.Drawing.Size(95, 28)
        Me.cmdAppointments.TabIndex = 9
        Me.cmdAppointments.Text = "Appointments"
        Me.cmdAppointments.UseVisualStyleBackColor = True
        '
        'cmdAllyears
        '
        Me.cmdAllyears.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAllyears.Location = New System.Drawing.Point(7, 237)
        Me.cmdAllyears.Name = "cmdAllyears"
        Me.cmdAllyears.Size = New System.Drawing.Size(95, 28)
        Me.cmdAllyears.TabIndex = 8
        Me.cmdAllyears.Text = "All Years"
        Me.cmdAllyears.UseVisualStyleBackColor = True
        '
        'cmdYear13
        '
        Me.cmdYear13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdYear13.Location = New System.Drawing.Point(7, 179)
        Me.cmdYear13.Name = "cmdYear13"
        Me.cmdYear13.Size = New System.Drawing.Size(95, 28)
        Me.cmdYear13.TabIndex = 6
        Me.cmdYear13.Text = "Year 13"
        Me.cmdYear13.UseVisualStyleBackColor = True
        '
        'cmdYear12
        '
        Me.cmdYear12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdYear12.Location = New System.Drawing.Point(7, 150)
        Me.cmdYear12.Name = "cmdYear12"
        Me.cmdYear12.Size = New System.Drawing.Size(95, 28)
        Me.cmdYear12.TabIndex = 5
        Me.cmdYear12.Text = "Year 12"
        Me.cmdYear12.UseVisualStyleBackColor = True
        '
        'cmdYear11
        '
        Me.cmdYear11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdYear11.Location = New System.Drawing.Point(7, 121)
        Me.cmdYear11.Name = "cmdYear11"
        Me.cmdYear11.Size = New System.Drawing.Size(95, 28)
        Me.cmdYear11.TabIndex = 4
        Me.cmdYear11.Text = "Year 11"
        Me.cmdYear11.UseVisualStyleBackColor = True
        '
        'cmdYear10
        '
        Me.cmdYear10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdYear10.Location = New System.Drawing.Point(7, 92)
        Me.cmdYear10.Name = "cmdYear10"
        Me.cmdYear10.Size = New System.Drawing.Size(95, 28)
        Me.cmdYear10.TabIndex = 3
        Me.cmdYear10.Text = "Year 10"
        Me.cmdYear10.UseVisualStyleBackColor = True
        '
        'cmdYear9
        '
        Me.cmdYear9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdYear9.Location = New System.Drawing.Point(7, 63)
        Me.cmdYear9.Name = "cmdYear9"
        Me.cmdYear9.Size = New System.Drawing.Size(95, 28)
        Me.cmdYear9.TabIndex = 2
        Me.cmdYear9.Text = "Year 9"
        Me.cmdYear9.UseVisualStyleBackColor = True
        '
        'cmdYear8
        '
        Me.cmdYear8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdYear8.Location = New System.Drawing.Point(7, 34)
        Me.cmdYear8.Name = "cmdYear8"
        Me.cmdYear8.Size = New System.Drawing.Size(95, 28)
        Me.cmdYear8.TabIndex = 1
        Me.cmdYear8.Text = "Year 8"
        Me.cmdYear8.UseVisualStyleBackColor = True
        '
        'cmdYear7
        '
        Me.cmdYear7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdYear7.Location = New System.Drawing.Point(7, 5)
        Me.cmdYear7.Name = "cmdYear7"
        Me.cmdYear7.Size = New System.Drawing.Size(95, 28)
        Me.cmdYear7.TabIndex = 0
        Me.cmdYear7.Text = "Year 7"
        Me.cmdYear7.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(105, 645)
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Controls.Add(Me.TabPage16)
        Me.TabControl1.Controls.Add(Me.TabPage29)
        Me.TabControl1.Controls.Add(Me.TabPage35)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Controls.Add(Me.TabPage23)
        Me.TabControl1.Controls.Add(Me.TabPage38)
        Me.TabControl1.Controls.Add(Me.TabPage34)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(427, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(601, 649)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel12)
        Me.TabPage1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(593, 623)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Year 7"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.Panel33, 0, 1)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 3
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(587, 617)
        Me.TableLayoutPanel12.TabIndex = 2
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.TabControl6)
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel33.Location = New System.Drawing.Point(0, 20)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(587, 547)
        Me.Panel33.TabIndex = 0
        '
        'TabControl6
        '
        Me.TabControl6.Controls.Add(Me.TabPage3)
        Me.TabControl6.Controls.Add(Me.TabPage26)
        Me.TabControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl6.Location = New System.Drawing.Point(0, 0)
        Me.TabControl6.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.Padding = New System.Drawing.Point(12, 6)
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(587, 547)
        Me.TabControl6.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.txtDest7)
        Me.TabPage3.Controls.Add(Me.Label117)
        Me.TabPage3.Controls.Add(Me.lstValues7)
        Me.TabPage3.Controls.Add(Me.lstSkills7)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.lstBestsubs7)
        Me.TabPage3.Controls.Add(Me.lstFavsubs7)
        Me.TabPage3.Controls.Add(Me.txtQualities7)
        Me.TabPage3.Controls.Add(Me.txtIdeas7)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.lstInterests7)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 31)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(579, 512)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Interest, Skills, Subjects etc"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'txtDest7
        '
        Me.txtDest7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDest7.Location = New System.Drawing.Point(187, 422)
        Me.txtDest7.MaxLength = 40
        Me.txtDest7.Name = "txtDest7"
        Me.txtDest7.Size = New System.Drawing.Size(357, 23)
        Me.txtDest7.TabIndex = 103
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(22, 425)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(120, 16)
        Me.Label117.TabIndex = 102
        Me.Label117.Text = "Planned Destination" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lstValues7
        '
        Me.lstValues7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstValues7.FormattingEnabled = True
        Me.lstValues7.IntegralHeight = False
        Me.lstValues7.ItemHeight = 14
        Me.lstValues7.Location = New System.Drawing.Point(281, 241)
        Me.lstValues7.Name = "lstValues7"
        Me.lstValues7.Size = New System.Drawing.Size(263, 72)
        Me.lstValues7.TabIndex = 101
        '
        'lstSkills7
        '
        Me.lstSkills7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSkills7.FormattingEnabled = True
        Me.lstSkills7.ItemHeight = 14
        Me.lstSkills7.Location = New System.Drawing.Point(281, 39)
        Me.lstSkills7.Name = "lstSkills7"
        Me.lstSkills7.Size = New System.Drawing.Size(263, 60)
        Me.lstSkills7.TabIndex = 93
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(283, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 16)
        Me.Label5.TabIndex = 92
        Me.Label5.Text = "Skills" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lstBestsubs7
        '
        Me.lstBestsubs7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBestsubs7.FormattingEnabled = True
        Me.lstBestsubs7.ItemHeight = 14
        Me.lstBestsubs7.Location = New System.Drawing.Point(281, 139)
        Me.lstBestsubs7.Name = "lstBestsubs7"
        Me.lstBestsubs7.Size = New System.Drawing.Size(263, 60)
        Me.lstBestsubs7.TabIndex = 91
        '
        'lstFavsubs7
        '
        Me.lstFavsubs7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFavsubs7.FormattingEnabled = True
        Me.lstFavsubs7.ItemHeight = 14
        Me.lstFavsubs7.Location = New System.Drawing.Point(25, 139)
    End Sub
End Class
