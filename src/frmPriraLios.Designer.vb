<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPriraLios
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPriraLios))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lstUpdate = New System.Windows.Forms.ListBox
        Me.vsfStudents = New FlexCell.Grid
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.cmdSearch = New System.Windows.Forms.Button
        Me.txtlook = New System.Windows.Forms.TextBox
        Me.cmdImport = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtGroup = New System.Windows.Forms.TextBox
        Me.Label141 = New System.Windows.Forms.Label
        Me.lblPhotograph = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.txtChangeddata = New System.Windows.Forms.TextBox
        Me.cpp1 = New C1.Win.C1PrintPreview.C1PrintPreview
        Me.cpd1 = New C1.C1PrintDocument.C1PrintDocument
        Me.c1pBtnFileOpen1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnFileSave1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnFilePrint1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnPageSetup1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnReflow1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnStop1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnDocInfo1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnSeparator1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnShowNavigationBar1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnSeparator2 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnMouseHand1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnMouseZoom1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnMouseZoomOut1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnMouseSelect1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnFindText1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnSeparator3 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnGoFirst1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnGoPrev1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnGoNext1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnGoLast1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnSeparator4 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnHistoryPrev1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnHistoryNext1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnSeparator5 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnZoomOut1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnZoomIn1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnSeparator6 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnViewActualSize1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnViewFullPage1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnViewPageWidth1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnViewTwoPages1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnViewFourPages1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnSeparator7 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnHelp1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdBack = New System.Windows.Forms.Button
        Me.cmdExport4CV = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdMUSACUpdate = New System.Windows.Forms.Button
        Me.lblPassword = New System.Windows.Forms.Label
        Me.btnSend = New System.Windows.Forms.Button
        Me.wb1 = New System.Windows.Forms.WebBrowser
        Me.cmdEmail = New System.Windows.Forms.Button
        Me.cmdPassword = New System.Windows.Forms.Button
        Me.cmbEthnicity = New System.Windows.Forms.ComboBox
        Me.cmbGender = New System.Windows.Forms.ComboBox
        Me.lblSMSNumber = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.txtLogon = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtCellphone = New System.Windows.Forms.TextBox
        Me.txtHomephone = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtPostcode = New System.Windows.Forms.TextBox
        Me.txtAddress4 = New System.Windows.Forms.TextBox
        Me.txtAddress3 = New System.Windows.Forms.TextBox
        Me.txtAddress2 = New System.Windows.Forms.TextBox
        Me.txtAddress1 = New System.Windows.Forms.TextBox
        Me.txtDOB = New System.Windows.Forms.TextBox
        Me.txtClass = New System.Windows.Forms.TextBox
        Me.txtYear = New System.Windows.Forms.TextBox
        Me.txtNSID = New System.Windows.Forms.TextBox
        Me.txtPreferredname = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtFirstnames = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtFamilyname = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.cmdPhotos = New System.Windows.Forms.Button
        Me.cmdYear14 = New System.Windows.Forms.Button
        Me.cmdStandards = New System.Windows.Forms.Button
        Me.cmdDestination = New System.Windows.Forms.Button
        Me.cmdEvents = New System.Windows.Forms.Button
        Me.cmdWork = New System.Windows.Forms.Button
        Me.cmdCaregivers = New System.Windows.Forms.Button
        Me.cmdNotes = New System.Windows.Forms.Button
        Me.cmdSubjects = New System.Windows.Forms.Button
        Me.cmdSensitive = New System.Windows.Forms.Button
        Me.cmdAppointments = New System.Windows.Forms.Button
        Me.cmdAllyears = New System.Windows.Forms.Button
        Me.cmdYear13 = New System.Windows.Forms.Button
        Me.cmdYear12 = New System.Windows.Forms.Button
        Me.cmdYear11 = New System.Windows.Forms.Button
        Me.cmdYear10 = New System.Windows.Forms.Button
        Me.cmdYear9 = New System.Windows.Forms.Button
        Me.cmdYear8 = New System.Windows.Forms.Button
        Me.cmdYear7 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel33 = New System.Windows.Forms.Panel
        Me.TabControl6 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.txtDest7 = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.lstValues7 = New System.Windows.Forms.ListBox
        Me.lstSkills7 = New System.Windows.Forms.ListBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lstBestsubs7 = New System.Windows.Forms.ListBox
        Me.lstFavsubs7 = New System.Windows.Forms.ListBox
        Me.txtQualities7 = New System.Windows.Forms.TextBox
        Me.txtIdeas7 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.lstInterests7 = New System.Windows.Forms.ListBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TabPage26 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel34 = New System.Windows.Forms.Panel
        Me.Label28 = New System.Windows.Forms.Label
        Me.Panel35 = New System.Windows.Forms.Panel
        Me.Label29 = New System.Windows.Forms.Label
        Me.grdAchievements7 = New FlexCell.Grid
        Me.grdGoals7 = New FlexCell.Grid
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel36 = New System.Windows.Forms.Panel
        Me.TabControl7 = New System.Windows.Forms.TabControl
        Me.TabPage27 = New System.Windows.Forms.TabPage
        Me.txtDest8 = New System.Windows.Forms.TextBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.lstValues8 = New System.Windows.Forms.ListBox
        Me.cmdCopyx79 = New System.Windows.Forms.Button
        Me.cmdCopyx76 = New System.Windows.Forms.Button
        Me.cmdCopyx75 = New System.Windows.Forms.Button
        Me.cmdCopyx74 = New System.Windows.Forms.Button
        Me.cmdCopyx73 = New System.Windows.Forms.Button
        Me.cmdCopyx72 = New System.Windows.Forms.Button
        Me.cmdCopyx71 = New System.Windows.Forms.Button
        Me.lstSkills8 = New System.Windows.Forms.ListBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.lstBestsubs8 = New System.Windows.Forms.ListBox
        Me.lstFavsubs8 = New System.Windows.Forms.ListBox
        Me.txtQualities8 = New System.Windows.Forms.TextBox
        Me.txtIdeas8 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.lstInterests8 = New System.Windows.Forms.ListBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.TabPage28 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel37 = New System.Windows.Forms.Panel
        Me.Label37 = New System.Windows.Forms.Label
        Me.Panel38 = New System.Windows.Forms.Panel
        Me.Label38 = New System.Windows.Forms.Label
        Me.grdAchievements8 = New FlexCell.Grid
        Me.grdGoals8 = New FlexCell.Grid
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel30 = New System.Windows.Forms.Panel
        Me.TabControl5 = New System.Windows.Forms.TabControl
        Me.TabPage24 = New System.Windows.Forms.TabPage
        Me.txtDest10 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.lstValues10 = New System.Windows.Forms.ListBox
        Me.cmdCopyx99 = New System.Windows.Forms.Button
        Me.cmdCopyx96 = New System.Windows.Forms.Button
        Me.cmdCopyx95 = New System.Windows.Forms.Button
        Me.cmdCopyx94 = New System.Windows.Forms.Button
        Me.cmdCopyx93 = New System.Windows.Forms.Button
        Me.cmdCopyx92 = New System.Windows.Forms.Button
        Me.cmdCopyx91 = New System.Windows.Forms.Button
        Me.lstSkills10 = New System.Windows.Forms.ListBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.lstBestsubs10 = New System.Windows.Forms.ListBox
        Me.lstFavsubs10 = New System.Windows.Forms.ListBox
        Me.txtQualities10 = New System.Windows.Forms.TextBox
        Me.txtIdeas10 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.lstInterests10 = New System.Windows.Forms.ListBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.TabPage25 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.Label54 = New System.Windows.Forms.Label
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.Label55 = New System.Windows.Forms.Label
        Me.grdAchievements10 = New FlexCell.Grid
        Me.grdGoals10 = New FlexCell.Grid
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.txtDest11 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.lstValues11 = New System.Windows.Forms.ListBox
        Me.cmdCopyx109 = New System.Windows.Forms.Button
        Me.cmdCopyx106 = New System.Windows.Forms.Button
        Me.cmdCopyx105 = New System.Windows.Forms.Button
        Me.cmdCopyx104 = New System.Windows.Forms.Button
        Me.cmdCopyx103 = New System.Windows.Forms.Button
        Me.cmdCopyx102 = New System.Windows.Forms.Button
        Me.cmdCopyx101 = New System.Windows.Forms.Button
        Me.lstSkills11 = New System.Windows.Forms.ListBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.lstBestsubs11 = New System.Windows.Forms.ListBox
        Me.lstFavsubs11 = New System.Windows.Forms.ListBox
        Me.txtQualities11 = New System.Windows.Forms.TextBox
        Me.txtIdeas11 = New System.Windows.Forms.TextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.lstInterests11 = New System.Windows.Forms.ListBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.Label92 = New System.Windows.Forms.Label
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.Label93 = New System.Windows.Forms.Label
        Me.grdAchievements11 = New FlexCell.Grid
        Me.grdGoals11 = New FlexCell.Grid
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage19 = New System.Windows.Forms.TabPage
        Me.txtdest12 = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.lstValues12 = New System.Windows.Forms.ListBox
        Me.cmdCopyx119 = New System.Windows.Forms.Button
        Me.cmdCopyx116 = New System.Windows.Forms.Button
        Me.cmdCopyx115 = New System.Windows.Forms.Button
        Me.cmdCopyx114 = New System.Windows.Forms.Button
        Me.cmdCopyx113 = New System.Windows.Forms.Button
        Me.cmdCopyx112 = New System.Windows.Forms.Button
        Me.cmdCopyx111 = New System.Windows.Forms.Button
        Me.lstSkills12 = New System.Windows.Forms.ListBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.lstBestsubs12 = New System.Windows.Forms.ListBox
        Me.lstFavsubs12 = New System.Windows.Forms.ListBox
        Me.txtQualities12 = New System.Windows.Forms.TextBox
        Me.txtIdeas12 = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.lstInterests12 = New System.Windows.Forms.ListBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.TabPage20 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel26 = New System.Windows.Forms.Panel
        Me.Label101 = New System.Windows.Forms.Label
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.Label102 = New System.Windows.Forms.Label
        Me.grdAchievements12 = New FlexCell.Grid
        Me.grdGoals12 = New FlexCell.Grid
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.TabPage21 = New System.Windows.Forms.TabPage
        Me.txtDest13 = New System.Windows.Forms.TextBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.lstvalues13 = New System.Windows.Forms.ListBox
        Me.cmdCopyx129 = New System.Windows.Forms.Button
        Me.cmdCopyx126 = New System.Windows.Forms.Button
        Me.cmdCopyx125 = New System.Windows.Forms.Button
        Me.cmdCopyx124 = New System.Windows.Forms.Button
        Me.cmdCopyx123 = New System.Windows.Forms.Button
        Me.cmdCopyx122 = New System.Windows.Forms.Button
        Me.cmdCopyx121 = New System.Windows.Forms.Button
        Me.lstSkills13 = New System.Windows.Forms.ListBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.lstBestsubs13 = New System.Windows.Forms.ListBox
        Me.lstFavsubs13 = New System.Windows.Forms.ListBox
        Me.txtQualities13 = New System.Windows.Forms.TextBox
        Me.txtIdeas13 = New System.Windows.Forms.TextBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.lstInterests13 = New System.Windows.Forms.ListBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.TabPage22 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.Label110 = New System.Windows.Forms.Label
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.Label111 = New System.Windows.Forms.Label
        Me.grdAchievements13 = New FlexCell.Grid
        Me.grdGoals13 = New FlexCell.Grid
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TabControl9 = New System.Windows.Forms.TabControl
        Me.TabPage32 = New System.Windows.Forms.TabPage
        Me.vsfAll = New FlexCell.Grid
        Me.TabPage33 = New System.Windows.Forms.TabPage
        Me.Panel42 = New System.Windows.Forms.Panel
        Me.grdAllGoals = New FlexCell.Grid
        Me.grdAllAchievements = New FlexCell.Grid
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.vsfApps = New FlexCell.Grid
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.txtDocphone = New System.Windows.Forms.TextBox
        Me.txtDoctor = New System.Windows.Forms.TextBox
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.txtMedical = New System.Windows.Forms.TextBox
        Me.Label128 = New System.Windows.Forms.Label
        Me.cmdViewothers = New System.Windows.Forms.Button
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.rtbSensitive = New System.Windows.Forms.RichTextBox
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.grd14opts = New FlexCell.Grid
        Me.grd13opts = New FlexCell.Grid
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.cmdImp14opts = New System.Windows.Forms.Button
        Me.Label61 = New System.Windows.Forms.Label
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Label66 = New System.Windows.Forms.Label
        Me.cmdImp13opts = New System.Windows.Forms.Button
        Me.grd12opts = New FlexCell.Grid
        Me.grd11opts = New FlexCell.Grid
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.cmdImp12opts = New System.Windows.Forms.Button
        Me.Label65 = New System.Windows.Forms.Label
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.cmdImp11opts = New System.Windows.Forms.Button
        Me.Label64 = New System.Windows.Forms.Label
        Me.grd10opts = New FlexCell.Grid
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.cmdImp10opts = New System.Windows.Forms.Button
        Me.Label63 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.cmdImp9opts = New System.Windows.Forms.Button
        Me.Label62 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label68 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label67 = New System.Windows.Forms.Label
        Me.grd9opts = New FlexCell.Grid
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.rtbGeneralNotes = New System.Windows.Forms.RichTextBox
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.txtMailto = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.txtCG2Relationship = New System.Windows.Forms.TextBox
        Me.txtCG1Relationship = New System.Windows.Forms.TextBox
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.txtCG2Email = New System.Windows.Forms.TextBox
        Me.txtCG2Cphone = New System.Windows.Forms.TextBox
        Me.txtCG2Wphone = New System.Windows.Forms.TextBox
        Me.txtCG2Hphone = New System.Windows.Forms.TextBox
        Me.txtCG2Add4 = New System.Windows.Forms.TextBox
        Me.txtCG2Add3 = New System.Windows.Forms.TextBox
        Me.txtCG2Add2 = New System.Windows.Forms.TextBox
        Me.txtCG2Add1 = New System.Windows.Forms.TextBox
        Me.txtCG2Name = New System.Windows.Forms.TextBox
        Me.txtCG1Email = New System.Windows.Forms.TextBox
        Me.txtCG1Cphone = New System.Windows.Forms.TextBox
        Me.txtCG1Wphone = New System.Windows.Forms.TextBox
        Me.txtCG1Hphone = New System.Windows.Forms.TextBox
        Me.txtCG1Add4 = New System.Windows.Forms.TextBox
        Me.txtCG1Add3 = New System.Windows.Forms.TextBox
        Me.txtCG1Add2 = New System.Windows.Forms.TextBox
        Me.txtCG1Add1 = New System.Windows.Forms.TextBox
        Me.txtCG1Name = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Label84 = New System.Windows.Forms.Label
        Me.grdCGComments = New FlexCell.Grid
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel43 = New System.Windows.Forms.Panel
        Me.cmdExportnzqa = New System.Windows.Forms.Button
        Me.grdLitNum = New FlexCell.Grid
        Me.Label139 = New System.Windows.Forms.Label
        Me.cmdPrintStandards = New System.Windows.Forms.Button
        Me.grdSummary = New FlexCell.Grid
        Me.grdUnits = New FlexCell.Grid
        Me.cmdNZQAUpdate = New System.Windows.Forms.Button
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.cmdStar = New System.Windows.Forms.Button
        Me.Label56 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.cmdGateway = New System.Windows.Forms.Button
        Me.Label57 = New System.Windows.Forms.Label
        Me.grdStar = New FlexCell.Grid
        Me.grdGateway = New FlexCell.Grid
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label59 = New System.Windows.Forms.Label
        Me.grdGWCourses = New FlexCell.Grid
        Me.grdOtherWork = New FlexCell.Grid
        Me.TabPage29 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel39 = New System.Windows.Forms.Panel
        Me.TabControl8 = New System.Windows.Forms.TabControl
        Me.TabPage30 = New System.Windows.Forms.TabPage
        Me.txtDest9 = New System.Windows.Forms.TextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.lstValues9 = New System.Windows.Forms.ListBox
        Me.cmdCopyx89 = New System.Windows.Forms.Button
        Me.cmdCopyx86 = New System.Windows.Forms.Button
        Me.cmdCopyx85 = New System.Windows.Forms.Button
        Me.cmdCopyx84 = New System.Windows.Forms.Button
        Me.cmdCopyx83 = New System.Windows.Forms.Button
        Me.cmdCopyx82 = New System.Windows.Forms.Button
        Me.cmdCopyx81 = New System.Windows.Forms.Button
        Me.lstSkills9 = New System.Windows.Forms.ListBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.lstBestsubs9 = New System.Windows.Forms.ListBox
        Me.lstFavsubs9 = New System.Windows.Forms.ListBox
        Me.txtQualities9 = New System.Windows.Forms.TextBox
        Me.txtIdeas9 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.lstInterests9 = New System.Windows.Forms.ListBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TabPage31 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel40 = New System.Windows.Forms.Panel
        Me.Label46 = New System.Windows.Forms.Label
        Me.Panel41 = New System.Windows.Forms.Panel
        Me.Label47 = New System.Windows.Forms.Label
        Me.grdAchievements9 = New FlexCell.Grid
        Me.grdGoals9 = New FlexCell.Grid
        Me.TabPage35 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel44 = New System.Windows.Forms.Panel
        Me.TabControl10 = New System.Windows.Forms.TabControl
        Me.TabPage36 = New System.Windows.Forms.TabPage
        Me.txtDest14 = New System.Windows.Forms.TextBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.lstValues14 = New System.Windows.Forms.ListBox
        Me.lstSkills14 = New System.Windows.Forms.ListBox
        Me.Label130 = New System.Windows.Forms.Label
        Me.lstBestsubs14 = New System.Windows.Forms.ListBox
        Me.lstFavsubs14 = New System.Windows.Forms.ListBox
        Me.txtQualities14 = New System.Windows.Forms.TextBox
        Me.txtIdeas14 = New System.Windows.Forms.TextBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.lstInterests14 = New System.Windows.Forms.ListBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.TabPage37 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel45 = New System.Windows.Forms.Panel
        Me.Label137 = New System.Windows.Forms.Label
        Me.Panel46 = New System.Windows.Forms.Panel
        Me.Label138 = New System.Windows.Forms.Label
        Me.grdAchievements14 = New FlexCell.Grid
        Me.grdGoals14 = New FlexCell.Grid
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.cmdAdd2Events = New System.Windows.Forms.Button
        Me.grdEvents = New FlexCell.Grid
        Me.TabPage23 = New System.Windows.Forms.TabPage
        Me.cmdAdddestinations = New System.Windows.Forms.Button
        Me.rtbContact = New System.Windows.Forms.RichTextBox
        Me.grdEmployments = New FlexCell.Grid
        Me.grdAchievements = New FlexCell.Grid
        Me.cmbDestination = New System.Windows.Forms.ComboBox
        Me.txtDateleft = New System.Windows.Forms.TextBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.TabPage38 = New System.Windows.Forms.TabPage
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.Label140 = New System.Windows.Forms.Label
        Me.txtStudentyear = New System.Windows.Forms.TextBox
        Me.Label158 = New System.Windows.Forms.Label
        Me.cmdGatewayUpdate = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.cmdDeleteExperience = New System.Windows.Forms.Button
        Me.cmdAddExperience = New System.Windows.Forms.Button
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.cmbEmployer = New System.Windows.Forms.ComboBox
        Me.cmbExpcat = New System.Windows.Forms.ComboBox
        Me.txtStartdate = New System.Windows.Forms.TextBox
        Me.txtEnddate = New System.Windows.Forms.TextBox
        Me.txtWeeks = New System.Windows.Forms.TextBox
        Me.txtTimesnote = New System.Windows.Forms.TextBox
        Me.txtExpComment = New System.Windows.Forms.TextBox
        Me.txtHoursperweek = New System.Windows.Forms.TextBox
        Me.txtExperience = New System.Windows.Forms.TextBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.grdWork = New FlexCell.Grid
        Me.TabPage34 = New System.Windows.Forms.TabPage
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.cmdEmailelse = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.rtbNotes = New System.Windows.Forms.RichTextBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.lblYeartop = New System.Windows.Forms.Label
        Me.sfd1 = New System.Windows.Forms.SaveFileDialog
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cpp1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.TabControl6.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage26.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.TabControl7.SuspendLayout()
        Me.TabPage27.SuspendLayout()
        Me.TabPage28.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl9.SuspendLayout()
        Me.TabPage32.SuspendLayout()
        Me.TabPage33.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.TabControl8.SuspendLayout()
        Me.TabPage30.SuspendLayout()
        Me.TabPage31.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.TabPage35.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.TabControl10.SuspendLayout()
        Me.TabPage36.SuspendLayout()
        Me.TabPage37.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        Me.TabPage38.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lstUpdate)
        Me.Panel1.Controls.Add(Me.vsfStudents)
        Me.Panel1.Controls.Add(Me.CheckBox8)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.CheckBox7)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.CheckBox6)
        Me.Panel1.Controls.Add(Me.CheckBox3)
        Me.Panel1.Controls.Add(Me.CheckBox5)
        Me.Panel1.Controls.Add(Me.CheckBox4)
        Me.Panel1.Controls.Add(Me.cmdSearch)
        Me.Panel1.Controls.Add(Me.txtlook)
        Me.Panel1.Controls.Add(Me.cmdImport)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(76, 649)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(60, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 649)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'lstUpdate
        '
        Me.lstUpdate.FormattingEnabled = True
        Me.lstUpdate.Location = New System.Drawing.Point(51, 79)
        Me.lstUpdate.Name = "lstUpdate"
        Me.lstUpdate.Size = New System.Drawing.Size(127, 290)
        Me.lstUpdate.TabIndex = 3
        Me.lstUpdate.Visible = False
        '
        'vsfStudents
        '
        Me.vsfStudents.CheckedImage = CType(resources.GetObject("vsfStudents.CheckedImage"), System.Drawing.Bitmap)
        Me.vsfStudents.Cols = 10
        Me.vsfStudents.DefaultFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vsfStudents.ExtendLastCol = True
        Me.vsfStudents.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vsfStudents.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.vsfStudents.Location = New System.Drawing.Point(12, 40)
        Me.vsfStudents.Name = "vsfStudents"
        Me.vsfStudents.ScrollBars = FlexCell.ScrollBarsEnum.Vertical
        Me.vsfStudents.Size = New System.Drawing.Size(117, 539)
        Me.vsfStudents.TabIndex = 23
        Me.vsfStudents.UncheckedImage = CType(resources.GetObject("vsfStudents.UncheckedImage"), System.Drawing.Bitmap)
        '
        'CheckBox8
        '
        Me.CheckBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox8.Location = New System.Drawing.Point(198, 529)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox8.TabIndex = 31
        Me.CheckBox8.Text = "14"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.Location = New System.Drawing.Point(39, 513)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(32, 17)
        Me.CheckBox1.TabIndex = 24
        Me.CheckBox1.Text = "7"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox7.Location = New System.Drawing.Point(140, 529)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox7.TabIndex = 30
        Me.CheckBox7.Text = "13"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox2.Location = New System.Drawing.Point(97, 513)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(32, 17)
        Me.CheckBox2.TabIndex = 25
        Me.CheckBox2.Text = "8"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox6.Location = New System.Drawing.Point(91, 529)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox6.TabIndex = 29
        Me.CheckBox6.Text = "12"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox3.Location = New System.Drawing.Point(146, 513)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(32, 17)
        Me.CheckBox3.TabIndex = 26
        Me.CheckBox3.Text = "9"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox5.Location = New System.Drawing.Point(33, 529)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox5.TabIndex = 28
        Me.CheckBox5.Text = "11"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox4.Location = New System.Drawing.Point(198, 513)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox4.TabIndex = 27
        Me.CheckBox4.Text = "10"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'cmdSearch
        '
        Me.cmdSearch.Location = New System.Drawing.Point(160, 206)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(76, 26)
        Me.cmdSearch.TabIndex = 20
        Me.cmdSearch.Text = "&Search"
        Me.cmdSearch.UseVisualStyleBackColor = True
        '
        'txtlook
        '
        Me.txtlook.Location = New System.Drawing.Point(193, 10)
        Me.txtlook.Name = "txtlook"
        Me.txtlook.Size = New System.Drawing.Size(74, 20)
        Me.txtlook.TabIndex = 19
        '
        'cmdImport
        '
        Me.cmdImport.Location = New System.Drawing.Point(12, 7)
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.Size = New System.Drawing.Size(166, 27)
        Me.cmdImport.TabIndex = 2
        Me.cmdImport.Text = "Update list from..."
        Me.cmdImport.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(187, 238)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(49, 10)
        Me.Button3.TabIndex = 56
        Me.Button3.Text = "&D"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtGroup)
        Me.Panel2.Controls.Add(Me.Label141)
        Me.Panel2.Controls.Add(Me.lblPhotograph)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.txtChangeddata)
        Me.Panel2.Controls.Add(Me.cpp1)
        Me.Panel2.Controls.Add(Me.cmdNext)
        Me.Panel2.Controls.Add(Me.cmdBack)
        Me.Panel2.Controls.Add(Me.cmdExport4CV)
        Me.Panel2.Controls.Add(Me.cmdDelete)
        Me.Panel2.Controls.Add(Me.cmdAdd)
        Me.Panel2.Controls.Add(Me.cmdMUSACUpdate)
        Me.Panel2.Controls.Add(Me.lblPassword)
        Me.Panel2.Controls.Add(Me.btnSend)
        Me.Panel2.Controls.Add(Me.wb1)
        Me.Panel2.Controls.Add(Me.cmdEmail)
        Me.Panel2.Controls.Add(Me.cmdPassword)
        Me.Panel2.Controls.Add(Me.cmbEthnicity)
        Me.Panel2.Controls.Add(Me.cmbGender)
        Me.Panel2.Controls.Add(Me.lblSMSNumber)
        Me.Panel2.Controls.Add(Me.txtPassword)
        Me.Panel2.Controls.Add(Me.txtLogon)
        Me.Panel2.Controls.Add(Me.txtEmail)
        Me.Panel2.Controls.Add(Me.txtCellphone)
        Me.Panel2.Controls.Add(Me.txtHomephone)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.txtPostcode)
        Me.Panel2.Controls.Add(Me.txtAddress4)
        Me.Panel2.Controls.Add(Me.txtAddress3)
        Me.Panel2.Controls.Add(Me.txtAddress2)
        Me.Panel2.Controls.Add(Me.txtAddress1)
        Me.Panel2.Controls.Add(Me.txtDOB)
        Me.Panel2.Controls.Add(Me.txtClass)
        Me.Panel2.Controls.Add(Me.txtYear)
        Me.Panel2.Controls.Add(Me.txtNSID)
        Me.Panel2.Controls.Add(Me.txtPreferredname)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.txtFirstnames)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.txtFamilyname)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(76, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(242, 649)
        Me.Panel2.TabIndex = 1
        '
        'txtGroup
        '
        Me.txtGroup.Location = New System.Drawing.Point(180, 128)
        Me.txtGroup.MaxLength = 6
        Me.txtGroup.Name = "txtGroup"
        Me.txtGroup.Size = New System.Drawing.Size(54, 20)
        Me.txtGroup.TabIndex = 67
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(154, 132)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(26, 13)
        Me.Label141.TabIndex = 66
        Me.Label141.Text = "Vert"
        '
        'lblPhotograph
        '
        Me.lblPhotograph.AutoSize = True
        Me.lblPhotograph.Location = New System.Drawing.Point(12, 288)
        Me.lblPhotograph.Name = "lblPhotograph"
        Me.lblPhotograph.Size = New System.Drawing.Size(0, 13)
        Me.lblPhotograph.TabIndex = 65
        Me.lblPhotograph.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(22, 250)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(46, 62)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 64
        Me.PictureBox3.TabStop = False
        '
        'txtChangeddata
        '
        Me.txtChangeddata.Location = New System.Drawing.Point(126, 625)
        Me.txtChangeddata.Multiline = True
        Me.txtChangeddata.Name = "txtChangeddata"
        Me.txtChangeddata.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtChangeddata.Size = New System.Drawing.Size(90, 19)
        Me.txtChangeddata.TabIndex = 61
        Me.txtChangeddata.Visible = False
        '
        'cpp1
        '
        Me.cpp1.C1DPageSettings = "color:True;landscape:False;margins:100,100,100,100;papersize:827,1169,QQA0ACAAMg" & _
            "AxADAAIAB4ACAAMgA5ADcAIABtAG0A"
        Me.cpp1.Document = Me.cpd1
        Me.cpp1.Location = New System.Drawing.Point(164, 416)
        Me.cpp1.Name = "cpp1"
        Me.cpp1.NavigationBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cpp1.NavigationBar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpp1.NavigationBar.OutlineView.Cursor = System.Windows.Forms.Cursors.Default
        Me.cpp1.NavigationBar.OutlineView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpp1.NavigationBar.OutlineView.Indent = 19
        Me.cpp1.NavigationBar.OutlineView.ItemHeight = 16
        Me.cpp1.NavigationBar.OutlineView.TabIndex = 0
        Me.cpp1.NavigationBar.OutlineView.Visible = False
        Me.cpp1.NavigationBar.Padding = New System.Drawing.Point(6, 3)
        Me.cpp1.NavigationBar.TabIndex = 2
        Me.cpp1.NavigationBar.ThumbnailsView.AutoArrange = True
        Me.cpp1.NavigationBar.ThumbnailsView.Cursor = System.Windows.Forms.Cursors.Default
        Me.cpp1.NavigationBar.ThumbnailsView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpp1.NavigationBar.ThumbnailsView.TabIndex = 0
        Me.cpp1.NavigationBar.ThumbnailsView.Visible = True
        Me.cpp1.NavigationBar.Width = 160
        Me.cpp1.Size = New System.Drawing.Size(24, 21)
        Me.cpp1.Splitter.Cursor = System.Windows.Forms.Cursors.VSplit
        Me.cpp1.Splitter.Width = 3
        Me.cpp1.StatusBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cpp1.StatusBar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpp1.StatusBar.TabIndex = 4
        Me.cpp1.TabIndex = 60
        InitializeDetails()
        InitializeYear7Year8Year10()
        InitializeYear11Year12Year13()
        InitializeAllYearsSubjectsNotes()
        InitializeCaregiversStandardsWorkYear9()
        InitializeYear14EventsDestinationPhotos()
        InitializeNotesPanelAndForm()
    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lstUpdate As System.Windows.Forms.ListBox
    Friend WithEvents vsfStudents As FlexCell.Grid
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents cmdSearch As System.Windows.Forms.Button
    Friend WithEvents txtlook As System.Windows.Forms.TextBox
    Friend WithEvents cmdImport As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtGroup As System.Windows.Forms.TextBox
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents lblPhotograph As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents txtChangeddata As System.Windows.Forms.TextBox
    Friend WithEvents cpp1 As C1.Win.C1PrintPreview.C1PrintPreview
    Friend WithEvents cpd1 As C1.C1PrintDocument.C1PrintDocument
    Friend WithEvents c1pBtnFileOpen1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnFileSave1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnFilePrint1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnPageSetup1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnReflow1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnStop1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnDocInfo1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnSeparator1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnShowNavigationBar1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnSeparator2 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnMouseHand1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnMouseZoom1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnMouseZoomOut1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnMouseSelect1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnFindText1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnSeparator3 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnGoFirst1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnGoPrev1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnGoNext1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnGoLast1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnSeparator4 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnHistoryPrev1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnHistoryNext1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnSeparator5 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnZoomOut1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnZoomIn1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnSeparator6 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnViewActualSize1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnViewFullPage1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnViewPageWidth1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnViewTwoPages1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnViewFourPages1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnSeparator7 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnHelp1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdBack As System.Windows.Forms.Button
    Friend WithEvents cmdExport4CV As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdMUSACUpdate As System.Windows.Forms.Button
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents wb1 As System.Windows.Forms.WebBrowser
    Friend WithEvents cmdEmail As System.Windows.Forms.Button
    Friend WithEvents cmdPassword As System.Windows.Forms.Button
    Friend WithEvents cmbEthnicity As System.Windows.Forms.ComboBox
    Friend WithEvents cmbGender As System.Windows.Forms.ComboBox
    Friend WithEvents lblSMSNumber As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtLogon As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtCellphone As System.Windows.Forms.TextBox
    Friend WithEvents txtHomephone As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtPostcode As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress4 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDOB As System.Windows.Forms.TextBox
    Friend WithEvents txtClass As System.Windows.Forms.TextBox
    Friend WithEvents txtYear As System.Windows.Forms.TextBox
    Friend WithEvents txtNSID As System.Windows.Forms.TextBox
    Friend WithEvents txtPreferredname As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtFirstnames As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtFamilyname As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmdPhotos As System.Windows.Forms.Button
    Friend WithEvents cmdYear14 As System.Windows.Forms.Button
    Friend WithEvents cmdStandards As System.Windows.Forms.Button
    Friend WithEvents cmdDestination As System.Windows.Forms.Button
    Friend WithEvents cmdEvents As System.Windows.Forms.Button
    Friend WithEvents cmdWork As System.Windows.Forms.Button
    Friend WithEvents cmdCaregivers As System.Windows.Forms.Button
    Friend WithEvents cmdNotes As System.Windows.Forms.Button
    Friend WithEvents cmdSubjects As System.Windows.Forms.Button
    Friend WithEvents cmdSensitive As System.Windows.Forms.Button
    Friend WithEvents cmdAppointments As System.Windows.Forms.Button
    Friend WithEvents cmdAllyears As System.Windows.Forms.Button
    Friend WithEvents cmdYear13 As System.Windows.Forms.Button
    Friend WithEvents cmdYear12 As System.Windows.Forms.Button
    Friend WithEvents cmdYear11 As System.Windows.Forms.Button
    Friend WithEvents cmdYear10 As System.Windows.Forms.Button
    Friend WithEvents cmdYear9 As System.Windows.Forms.Button
    Friend WithEvents cmdYear8 As System.Windows.Forms.Button
    Friend WithEvents cmdYear7 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents TabControl6 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents txtDest7 As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents lstValues7 As System.Windows.Forms.ListBox
    Friend WithEvents lstSkills7 As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lstBestsubs7 As System.Windows.Forms.ListBox
    Friend WithEvents lstFavsubs7 As System.Windows.Forms.ListBox
    Friend WithEvents txtQualities7 As System.Windows.Forms.TextBox
    Friend WithEvents txtIdeas7 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lstInterests7 As System.Windows.Forms.ListBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TabPage26 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents grdAchievements7 As FlexCell.Grid
    Friend WithEvents grdGoals7 As FlexCell.Grid
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents TabControl7 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage27 As System.Windows.Forms.TabPage
    Friend WithEvents txtDest8 As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents lstValues8 As System.Windows.Forms.ListBox
    Friend WithEvents cmdCopyx79 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx76 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx75 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx74 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx73 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx72 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx71 As System.Windows.Forms.Button
    Friend WithEvents lstSkills8 As System.Windows.Forms.ListBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lstBestsubs8 As System.Windows.Forms.ListBox
    Friend WithEvents lstFavsubs8 As System.Windows.Forms.ListBox
    Friend WithEvents txtQualities8 As System.Windows.Forms.TextBox
    Friend WithEvents txtIdeas8 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents lstInterests8 As System.Windows.Forms.ListBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TabPage28 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel15 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents grdAchievements8 As FlexCell.Grid
    Friend WithEvents grdGoals8 As FlexCell.Grid
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents TabControl5 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    Friend WithEvents txtDest10 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents lstValues10 As System.Windows.Forms.ListBox
    Friend WithEvents cmdCopyx99 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx96 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx95 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx94 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx93 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx92 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx91 As System.Windows.Forms.Button
    Friend WithEvents lstSkills10 As System.Windows.Forms.ListBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lstBestsubs10 As System.Windows.Forms.ListBox
    Friend WithEvents lstFavsubs10 As System.Windows.Forms.ListBox
    Friend WithEvents txtQualities10 As System.Windows.Forms.TextBox
    Friend WithEvents txtIdeas10 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents lstInterests10 As System.Windows.Forms.ListBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TabPage25 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents grdAchievements10 As FlexCell.Grid
    Friend WithEvents grdGoals10 As FlexCell.Grid
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents txtDest11 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents lstValues11 As System.Windows.Forms.ListBox
    Friend WithEvents cmdCopyx109 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx106 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx105 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx104 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx103 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx102 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx101 As System.Windows.Forms.Button
    Friend WithEvents lstSkills11 As System.Windows.Forms.ListBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents lstBestsubs11 As System.Windows.Forms.ListBox
    Friend WithEvents lstFavsubs11 As System.Windows.Forms.ListBox
    Friend WithEvents txtQualities11 As System.Windows.Forms.TextBox
    Friend WithEvents txtIdeas11 As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents lstInterests11 As System.Windows.Forms.ListBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents grdAchievements11 As FlexCell.Grid
    Friend WithEvents grdGoals11 As FlexCell.Grid
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents txtdest12 As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents lstValues12 As System.Windows.Forms.ListBox
    Friend WithEvents cmdCopyx119 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx116 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx115 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx114 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx113 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx112 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx111 As System.Windows.Forms.Button
    Friend WithEvents lstSkills12 As System.Windows.Forms.ListBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents lstBestsubs12 As System.Windows.Forms.ListBox
    Friend WithEvents lstFavsubs12 As System.Windows.Forms.ListBox
    Friend WithEvents txtQualities12 As System.Windows.Forms.TextBox
    Friend WithEvents txtIdeas12 As System.Windows.Forms.TextBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents lstInterests12 As System.Windows.Forms.ListBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents grdAchievements12 As FlexCell.Grid
    Friend WithEvents grdGoals12 As FlexCell.Grid
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents TabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    Friend WithEvents txtDest13 As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents lstvalues13 As System.Windows.Forms.ListBox
    Friend WithEvents cmdCopyx129 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx126 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx125 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx124 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx123 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx122 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx121 As System.Windows.Forms.Button
    Friend WithEvents lstSkills13 As System.Windows.Forms.ListBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents lstBestsubs13 As System.Windows.Forms.ListBox
    Friend WithEvents lstFavsubs13 As System.Windows.Forms.ListBox
    Friend WithEvents txtQualities13 As System.Windows.Forms.TextBox
    Friend WithEvents txtIdeas13 As System.Windows.Forms.TextBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents lstInterests13 As System.Windows.Forms.ListBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents grdAchievements13 As FlexCell.Grid
    Friend WithEvents grdGoals13 As FlexCell.Grid
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabControl9 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage32 As System.Windows.Forms.TabPage
    Friend WithEvents vsfAll As FlexCell.Grid
    Friend WithEvents TabPage33 As System.Windows.Forms.TabPage
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents grdAllGoals As FlexCell.Grid
    Friend WithEvents grdAllAchievements As FlexCell.Grid
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents vsfApps As FlexCell.Grid
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents txtDocphone As System.Windows.Forms.TextBox
    Friend WithEvents txtDoctor As System.Windows.Forms.TextBox
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents txtMedical As System.Windows.Forms.TextBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents cmdViewothers As System.Windows.Forms.Button
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents rtbSensitive As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents grd14opts As FlexCell.Grid
    Friend WithEvents grd13opts As FlexCell.Grid
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents cmdImp14opts As System.Windows.Forms.Button
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents cmdImp13opts As System.Windows.Forms.Button
    Friend WithEvents grd12opts As FlexCell.Grid
    Friend WithEvents grd11opts As FlexCell.Grid
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents cmdImp12opts As System.Windows.Forms.Button
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents cmdImp11opts As System.Windows.Forms.Button
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents grd10opts As FlexCell.Grid
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents cmdImp10opts As System.Windows.Forms.Button
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents cmdImp9opts As System.Windows.Forms.Button
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents grd9opts As FlexCell.Grid
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents rtbGeneralNotes As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents txtMailto As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents txtCG2Relationship As System.Windows.Forms.TextBox
    Friend WithEvents txtCG1Relationship As System.Windows.Forms.TextBox
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtCG2Email As System.Windows.Forms.TextBox
    Friend WithEvents txtCG2Cphone As System.Windows.Forms.TextBox
    Friend WithEvents txtCG2Wphone As System.Windows.Forms.TextBox
    Friend WithEvents txtCG2Hphone As System.Windows.Forms.TextBox
    Friend WithEvents txtCG2Add4 As System.Windows.Forms.TextBox
    Friend WithEvents txtCG2Add3 As System.Windows.Forms.TextBox
    Friend WithEvents txtCG2Add2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCG2Add1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCG2Name As System.Windows.Forms.TextBox
    Friend WithEvents txtCG1Email As System.Windows.Forms.TextBox
    Friend WithEvents txtCG1Cphone As System.Windows.Forms.TextBox
    Friend WithEvents txtCG1Wphone As System.Windows.Forms.TextBox
    Friend WithEvents txtCG1Hphone As System.Windows.Forms.TextBox
    Friend WithEvents txtCG1Add4 As System.Windows.Forms.TextBox
    Friend WithEvents txtCG1Add3 As System.Windows.Forms.TextBox
    Friend WithEvents txtCG1Add2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCG1Add1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCG1Name As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents grdCGComments As FlexCell.Grid
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel18 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents cmdExportnzqa As System.Windows.Forms.Button
    Friend WithEvents grdLitNum As FlexCell.Grid
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents cmdPrintStandards As System.Windows.Forms.Button
    Friend WithEvents grdSummary As FlexCell.Grid
    Friend WithEvents grdUnits As FlexCell.Grid
    Friend WithEvents cmdNZQAUpdate As System.Windows.Forms.Button
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents cmdStar As System.Windows.Forms.Button
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents cmdGateway As System.Windows.Forms.Button
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents grdStar As FlexCell.Grid
    Friend WithEvents grdGateway As FlexCell.Grid
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents grdGWCourses As FlexCell.Grid
    Friend WithEvents grdOtherWork As FlexCell.Grid
    Friend WithEvents TabPage29 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel16 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents TabControl8 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage30 As System.Windows.Forms.TabPage
    Friend WithEvents txtDest9 As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents lstValues9 As System.Windows.Forms.ListBox
    Friend WithEvents cmdCopyx89 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx86 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx85 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx84 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx83 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx82 As System.Windows.Forms.Button
    Friend WithEvents cmdCopyx81 As System.Windows.Forms.Button
    Friend WithEvents lstSkills9 As System.Windows.Forms.ListBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents lstBestsubs9 As System.Windows.Forms.ListBox
    Friend WithEvents lstFavsubs9 As System.Windows.Forms.ListBox
    Friend WithEvents txtQualities9 As System.Windows.Forms.TextBox
    Friend WithEvents txtIdeas9 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents lstInterests9 As System.Windows.Forms.ListBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TabPage31 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel17 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents grdAchievements9 As FlexCell.Grid
    Friend WithEvents grdGoals9 As FlexCell.Grid
    Friend WithEvents TabPage35 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel19 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents TabControl10 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage36 As System.Windows.Forms.TabPage
    Friend WithEvents txtDest14 As System.Windows.Forms.TextBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents lstValues14 As System.Windows.Forms.ListBox
    Friend WithEvents lstSkills14 As System.Windows.Forms.ListBox
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents lstBestsubs14 As System.Windows.Forms.ListBox
    Friend WithEvents lstFavsubs14 As System.Windows.Forms.ListBox
    Friend WithEvents txtQualities14 As System.Windows.Forms.TextBox
    Friend WithEvents txtIdeas14 As System.Windows.Forms.TextBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents lstInterests14 As System.Windows.Forms.ListBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents TabPage37 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel20 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents grdAchievements14 As FlexCell.Grid
    Friend WithEvents grdGoals14 As FlexCell.Grid
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents cmdAdd2Events As System.Windows.Forms.Button
    Friend WithEvents grdEvents As FlexCell.Grid
    Friend WithEvents TabPage23 As System.Windows.Forms.TabPage
    Friend WithEvents cmdAdddestinations As System.Windows.Forms.Button
    Friend WithEvents rtbContact As System.Windows.Forms.RichTextBox
    Friend WithEvents grdEmployments As FlexCell.Grid
    Friend WithEvents grdAchievements As FlexCell.Grid
    Friend WithEvents cmbDestination As System.Windows.Forms.ComboBox
    Friend WithEvents txtDateleft As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents TabPage38 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents txtStudentyear As System.Windows.Forms.TextBox
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents cmdGatewayUpdate As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents cmdDeleteExperience As System.Windows.Forms.Button
    Friend WithEvents cmdAddExperience As System.Windows.Forms.Button
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents cmbEmployer As System.Windows.Forms.ComboBox
    Friend WithEvents cmbExpcat As System.Windows.Forms.ComboBox
    Friend WithEvents txtStartdate As System.Windows.Forms.TextBox
    Friend WithEvents txtEnddate As System.Windows.Forms.TextBox
    Friend WithEvents txtWeeks As System.Windows.Forms.TextBox
    Friend WithEvents txtTimesnote As System.Windows.Forms.TextBox
    Friend WithEvents txtExpComment As System.Windows.Forms.TextBox
    Friend WithEvents txtHoursperweek As System.Windows.Forms.TextBox
    Friend WithEvents txtExperience As System.Windows.Forms.TextBox
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents grdWork As FlexCell.Grid
    Friend WithEvents TabPage34 As System.Windows.Forms.TabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents cmdEmailelse As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents rtbNotes As System.Windows.Forms.RichTextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents lblYeartop As System.Windows.Forms.Label
    Friend WithEvents sfd1 As System.Windows.Forms.SaveFileDialog
End Class
