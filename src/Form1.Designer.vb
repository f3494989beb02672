Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonManager1 = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.KryptonPalette1 = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.KryptonGroup11 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.panA01 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.lblError01 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.panA01image = New DevExpress.XtraEditors.Controls.ImageSlider
        Me.txNam01 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txAdr01 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txPar01 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.cbKat01 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txIko01 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.chbtnPov01 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.panA02 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.lblError02 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.panA02image = New DevExpress.XtraEditors.Controls.ImageSlider
        Me.txNam02 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txAdr02 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txPar02 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.cbKat02 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txIko02 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.chbtnPov02 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.panA03 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.lblError03 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.panA03image = New DevExpress.XtraEditors.Controls.ImageSlider
        Me.txNam03 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txAdr03 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txPar03 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.cbKat03 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txIko03 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.chbtnPov03 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.panA04 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.lblError04 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.panA04image = New DevExpress.XtraEditors.Controls.ImageSlider
        Me.txNam04 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txAdr04 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txPar04 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.cbKat04 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txIko04 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.chbtnPov04 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.panA05 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.lblError05 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.panA05image = New DevExpress.XtraEditors.Controls.ImageSlider
        Me.txNam05 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txAdr05 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txPar05 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.cbKat05 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.KryptonLabel44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txIko05 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.chbtnPov05 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.panA06 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.lblError06 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.panA06image = New DevExpress.XtraEditors.Controls.ImageSlider
        Me.txNam06 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txAdr06 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel47 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txPar06 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.cbKat06 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.KryptonLabel49 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txIko06 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.chbtnPov06 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.panA07 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.lblError07 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.panA07image = New DevExpress.XtraEditors.Controls.ImageSlider
        Me.txNam07 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txAdr07 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.txPar07 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.cbKat07 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.KryptonLabel54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txIko07 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.chbtnPov07 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.panA08 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.lblError08 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.panA08image = New DevExpress.XtraEditors.Controls.ImageSlider
        Me.txNam08 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel56 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txAdr08 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel57 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txPar08 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel58 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.cbKat08 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.KryptonLabel59 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txIko08 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.chbtnPov08 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.panA09 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.lblError09 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.panA09image = New DevExpress.XtraEditors.Controls.ImageSlider
        Me.txNam09 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel60 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel61 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txAdr09 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel62 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txPar09 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel63 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.cbKat09 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.KryptonLabel64 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txIko09 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.chbtnPov09 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.panA10 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.lblError10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.panA10image = New DevExpress.XtraEditors.Controls.ImageSlider
        Me.txNam10 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel65 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel66 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txAdr10 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel67 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txPar10 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel68 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.cbKat10 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.KryptonLabel69 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txIko10 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.chbtnPov10 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.tempKat = New System.Windows.Forms.ListBox
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.tempList = New System.Windows.Forms.ListBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.KryptonHeader7 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.ButtonSpecAny2 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage
        Me.KryptonGroup18 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonLabel74 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel73 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel72 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonBorderEdge3 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLabel71 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonBorderEdge2 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonButton5 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.tbAddKategorii = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.lbKategorie = New ComponentFactory.Krypton.Toolkit.KryptonListBox
        Me.ImageSlider4 = New DevExpress.XtraEditors.Controls.ImageSlider
        Me.KryptonHeader8 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.KryptonLabel70 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonGroup5 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonLinkLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.ImageSlider3 = New DevExpress.XtraEditors.Controls.ImageSlider
        Me.KryptonHeader6 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.chbGrEff = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.tbPrůhlednost = New ComponentFactory.Krypton.Toolkit.KryptonTrackBar
        Me.chbOnTop = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.chbOnTask = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.KryptonGroup15 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonTextBox2 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonHeader15 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.ButtonSpecAny4 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny
        Me.KryptonGroup17 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage
        Me.KryptonGroup4 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.ImageSlider1 = New DevExpress.XtraEditors.Controls.ImageSlider
        Me.KryptonHeader5 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.KryptonGroup3 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.ImageSlider2 = New DevExpress.XtraEditors.Controls.ImageSlider
        Me.KryptonHeader4 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.KryptonGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.nwebbrowser = New System.Windows.Forms.WebBrowser
        Me.btnUložitKlíč = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.tbActOverMail = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.tbActOverKlic = New ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonBorderEdge1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.btnAktOnline = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonButton6 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.SlideAktiv_img = New DevExpress.XtraEditors.Controls.ImageSlider
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonHeader3 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.lblOnlineAktivace = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.btnAktualizovat = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.lblAktualizovat = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.SlideAktual_img = New DevExpress.XtraEditors.Controls.ImageSlider
        Me.KryptonHeader2 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.panStavProgramu = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.btnVyřešit = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.SlideAktivace = New DevExpress.XtraEditors.Controls.ImageSlider
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.SlideAktualizace = New DevExpress.XtraEditors.Controls.ImageSlider
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.ButtonSpecAny1 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny
        Me.bgwAktualizace = New System.ComponentModel.BackgroundWorker
        Me.timAktualizace = New System.Windows.Forms.Timer(Me.components)
        Me.timStavProgramu = New System.Windows.Forms.Timer(Me.components)
        Me.timOProgramu = New System.Windows.Forms.Timer(Me.components)
        Me.timNeaktivováno = New System.Windows.Forms.Timer(Me.components)
        Me.KryptonTextBox1 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.KryptonGroup11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup11.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup11.Panel.SuspendLayout()
        Me.KryptonGroup11.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.panA01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA01.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panA01.Panel.SuspendLayout()
        Me.panA01.SuspendLayout()
        CType(Me.cbKat01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA02.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panA02.Panel.SuspendLayout()
        Me.panA02.SuspendLayout()
        CType(Me.cbKat02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA03.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panA03.Panel.SuspendLayout()
        Me.panA03.SuspendLayout()
        CType(Me.cbKat03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA04.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panA04.Panel.SuspendLayout()
        Me.panA04.SuspendLayout()
        CType(Me.cbKat04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA05.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panA05.Panel.SuspendLayout()
        Me.panA05.SuspendLayout()
        CType(Me.cbKat05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA06.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panA06.Panel.SuspendLayout()
        Me.panA06.SuspendLayout()
        CType(Me.cbKat06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA07.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panA07.Panel.SuspendLayout()
        Me.panA07.SuspendLayout()
        CType(Me.cbKat07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA08.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panA08.Panel.SuspendLayout()
        Me.panA08.SuspendLayout()
        CType(Me.cbKat08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA09.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panA09.Panel.SuspendLayout()
        Me.panA09.SuspendLayout()
        CType(Me.cbKat09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panA10.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panA10.Panel.SuspendLayout()
        Me.panA10.SuspendLayout()
        CType(Me.cbKat10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage9.SuspendLayout()
        CType(Me.KryptonGroup18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup18.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup18.Panel.SuspendLayout()
        Me.KryptonGroup18.SuspendLayout()
        CType(Me.KryptonGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup5.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup5.Panel.SuspendLayout()
        Me.KryptonGroup5.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.KryptonGroup15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup15.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup15.Panel.SuspendLayout()
        Me.KryptonGroup15.SuspendLayout()
        CType(Me.KryptonGroup17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup17.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup17.Panel.SuspendLayout()
        Me.KryptonGroup17.SuspendLayout()
        Me.XtraTabPage10.SuspendLayout()
        CType(Me.KryptonGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup4.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup4.Panel.SuspendLayout()
        Me.KryptonGroup4.SuspendLayout()
        CType(Me.KryptonGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup3.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup3.Panel.SuspendLayout()
        Me.KryptonGroup3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup2.Panel.SuspendLayout()
        Me.KryptonGroup2.SuspendLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        CType(Me.panStavProgramu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panStavProgramu.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStavProgramu.Panel.SuspendLayout()
        Me.panStavProgramu.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonManager1
        '
        Me.KryptonManager1.GlobalPalette = Me.KryptonPalette1
        Me.KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Custom
        Me.KryptonManager1.GlobalStrings.No = "Ne"
        Me.KryptonManager1.GlobalStrings.Yes = "Ano"
        '
        'KryptonPalette1
        '
        Me.KryptonPalette1.ButtonStyles.ButtonCommon.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonPalette1.ButtonStyles.ButtonCommon.StateCommon.Border.Rounding = 0
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.OverrideFocus.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateCheckedNormal.Border.Color1 = System.Drawing.Color.Gold
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateCheckedNormal.Border.Color2 = System.Drawing.Color.Gold
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateCheckedNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateCheckedTracking.Back.Color1 = System.Drawing.Color.LemonChiffon
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateNormal.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateTracking.Back.Color1 = System.Drawing.Color.LemonChiffon
        Me.KryptonPalette1.Common.StateCommon.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.KryptonPalette1.Common.StateCommon.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.KryptonPalette1.Common.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonPalette1.FormStyles.FormCommon.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.KryptonPalette1.FormStyles.FormCommon.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonPalette1.FormStyles.FormCommon.StateCommon.Border.Rounding = 0
        Me.KryptonPalette1.HeaderStyles.HeaderCommon.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonPalette1.HeaderStyles.HeaderCommon.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonPalette1.HeaderStyles.HeaderCommon.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Dashed
        Me.KryptonPalette1.HeaderStyles.HeaderCommon.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.KryptonPalette1.HeaderStyles.HeaderForm.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.KryptonPalette1.HeaderStyles.HeaderForm.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.KryptonPalette1.HeaderStyles.HeaderForm.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.XtraTabControl1)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(884, 462)
        Me.KryptonPanel2.TabIndex = 2
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.PaintStyleName = "Skin"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(884, 462)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage9, Me.XtraTabPage4, Me.XtraTabPage10})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.KryptonGroup11)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage1.Text = "Správa položek"
        '
        'KryptonGroup11
        '
        Me.KryptonGroup11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup11.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup11.Name = "KryptonGroup11"
        '
        'KryptonGroup11.Panel
        '
        Me.KryptonGroup11.Panel.Controls.Add(Me.FlowLayoutPanel1)
        Me.KryptonGroup11.Panel.Controls.Add(Me.tempKat)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonButton3)
        Me.KryptonGroup11.Panel.Controls.Add(Me.tempList)
        Me.KryptonGroup11.Panel.Controls.Add(Me.Button1)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonHeader7)
        Me.KryptonGroup11.Size = New System.Drawing.Size(860, 418)
        Me.KryptonGroup11.TabIndex = 64
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.AliceBlue
        Me.FlowLayoutPanel1.Controls.Add(Me.panA01)
        Me.FlowLayoutPanel1.Controls.Add(Me.panA02)
        Me.FlowLayoutPanel1.Controls.Add(Me.panA03)
        Me.FlowLayoutPanel1.Controls.Add(Me.panA04)
        Me.FlowLayoutPanel1.Controls.Add(Me.panA05)
        Me.FlowLayoutPanel1.Controls.Add(Me.panA06)
        Me.FlowLayoutPanel1.Controls.Add(Me.panA07)
        Me.FlowLayoutPanel1.Controls.Add(Me.panA08)
        Me.FlowLayoutPanel1.Controls.Add(Me.panA09)
        Me.FlowLayoutPanel1.Controls.Add(Me.panA10)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 30)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(858, 386)
        Me.FlowLayoutPanel1.TabIndex = 68
        '
        'panA01
        '
        Me.panA01.Location = New System.Drawing.Point(5, 8)
        Me.panA01.Margin = New System.Windows.Forms.Padding(5, 8, 5, 0)
        Me.panA01.Name = "panA01"
        '
        'panA01.Panel
        '
        Me.panA01.Panel.Controls.Add(Me.lblError01)
        Me.panA01.Panel.Controls.Add(Me.panA01image)
        Me.panA01.Panel.Controls.Add(Me.txNam01)
        Me.panA01.Panel.Controls.Add(Me.KryptonLabel36)
        Me.panA01.Panel.Controls.Add(Me.KryptonLabel39)
        Me.panA01.Panel.Controls.Add(Me.txAdr01)
        Me.panA01.Panel.Controls.Add(Me.KryptonLabel41)
        Me.panA01.Panel.Controls.Add(Me.txPar01)
        Me.panA01.Panel.Controls.Add(Me.KryptonLabel35)
        Me.panA01.Panel.Controls.Add(Me.cbKat01)
        Me.panA01.Panel.Controls.Add(Me.KryptonLabel40)
        Me.panA01.Panel.Controls.Add(Me.txIko01)
        Me.panA01.Panel.Controls.Add(Me.chbtnPov01)
        Me.panA01.Size = New System.Drawing.Size(829, 87)
        Me.panA01.TabIndex = 25
        '
        'lblError01
        '
        Me.lblError01.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblError01.Location = New System.Drawing.Point(632, 14)
        Me.lblError01.Name = "lblError01"
        Me.lblError01.Size = New System.Drawing.Size(161, 20)
        Me.lblError01.StateCommon.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblError01.TabIndex = 33
        Me.lblError01.Values.Image = My.Resources.Resources._16_error
        Me.lblError01.Values.Text = "Chyba při zápisu položky"
        Me.lblError01.Visible = False
        '
        'panA01image
        '
        Me.panA01image.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.panA01image.Enabled = False
        Me.panA01image.Images.Add(CType(resources.GetObject("panA01image.Images"), System.Drawing.Image))
        Me.panA01image.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.panA01image.Location = New System.Drawing.Point(6, 5)
        Me.panA01image.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.panA01image.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panA01image.Name = "panA01image"
        Me.panA01image.ScrollButtonFadeAnimationTime = 500000
        Me.panA01image.Size = New System.Drawing.Size(75, 75)
        Me.panA01image.TabIndex = 25
        Me.panA01image.Text = "ImageSlider1"
        '
        'txNam01
        '
        Me.txNam01.Location = New System.Drawing.Point(161, 15)
        Me.txNam01.Name = "txNam01"
        Me.txNam01.Size = New System.Drawing.Size(143, 20)
        Me.txNam01.TabIndex = 1
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Location = New System.Drawing.Point(90, 15)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel36.TabIndex = 10
        Me.KryptonLabel36.Values.Text = "Název:"
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Location = New System.Drawing.Point(90, 36)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel39.TabIndex = 13
        Me.KryptonLabel39.Values.Text = "Cíl:"
        '
        'txAdr01
        '
        Me.txAdr01.AllowDrop = True
        Me.txAdr01.Location = New System.Drawing.Point(161, 36)
        Me.txAdr01.Name = "txAdr01"
        Me.txAdr01.Size = New System.Drawing.Size(460, 20)
        Me.txAdr01.TabIndex = 3
        '
        'KryptonLabel41
        '
        Me.KryptonLabel41.Location = New System.Drawing.Point(621, 36)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.Size = New System.Drawing.Size(15, 20)
        Me.KryptonLabel41.TabIndex = 17
        Me.KryptonLabel41.Values.Text = "/"
        '
        'txPar01
        '
        Me.txPar01.Location = New System.Drawing.Point(636, 36)
        Me.txPar01.Name = "txPar01"
        Me.txPar01.Size = New System.Drawing.Size(178, 20)
        Me.txPar01.TabIndex = 4
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Location = New System.Drawing.Point(310, 15)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel35.TabIndex = 8
        Me.KryptonLabel35.Values.Text = "Kategorie:"
        '
        'cbKat01
        '
        Me.cbKat01.DropDownWidth = 121
        Me.cbKat01.Location = New System.Drawing.Point(382, 14)
        Me.cbKat01.Name = "cbKat01"
        Me.cbKat01.Size = New System.Drawing.Size(166, 21)
        Me.cbKat01.TabIndex = 2
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Location = New System.Drawing.Point(90, 57)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel40.TabIndex = 15
        Me.KryptonLabel40.Values.Text = "Ikona cíle:"
        '
        'txIko01
        '
        Me.txIko01.AllowDrop = True
        Me.txIko01.Location = New System.Drawing.Point(161, 57)
        Me.txIko01.Name = "txIko01"
        Me.txIko01.Size = New System.Drawing.Size(653, 20)
        Me.txIko01.TabIndex = 5
        '
        'chbtnPov01
        '
        Me.chbtnPov01.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbtnPov01.Location = New System.Drawing.Point(554, 15)
        Me.chbtnPov01.Name = "chbtnPov01"
        Me.chbtnPov01.Size = New System.Drawing.Size(72, 20)
        Me.chbtnPov01.TabIndex = 0
        Me.chbtnPov01.TabStop = False
        Me.chbtnPov01.Text = "Zobrazit"
        Me.chbtnPov01.Values.Text = "Zobrazit"
        '
        'panA02
        '
        Me.panA02.Location = New System.Drawing.Point(5, 103)
        Me.panA02.Margin = New System.Windows.Forms.Padding(5, 8, 5, 0)
        Me.panA02.Name = "panA02"
        '
        'panA02.Panel
        '
        Me.panA02.Panel.Controls.Add(Me.lblError02)
        Me.panA02.Panel.Controls.Add(Me.panA02image)
        Me.panA02.Panel.Controls.Add(Me.txNam02)
        Me.panA02.Panel.Controls.Add(Me.KryptonLabel20)
        Me.panA02.Panel.Controls.Add(Me.KryptonLabel21)
        Me.panA02.Panel.Controls.Add(Me.txAdr02)
        Me.panA02.Panel.Controls.Add(Me.KryptonLabel22)
        Me.panA02.Panel.Controls.Add(Me.txPar02)
        Me.panA02.Panel.Controls.Add(Me.KryptonLabel23)
        Me.panA02.Panel.Controls.Add(Me.cbKat02)
        Me.panA02.Panel.Controls.Add(Me.KryptonLabel24)
        Me.panA02.Panel.Controls.Add(Me.txIko02)
        Me.panA02.Panel.Controls.Add(Me.chbtnPov02)
        Me.panA02.Size = New System.Drawing.Size(829, 87)
        Me.panA02.TabIndex = 59
        '
        'lblError02
        '
        Me.lblError02.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblError02.Location = New System.Drawing.Point(632, 14)
        Me.lblError02.Name = "lblError02"
        Me.lblError02.Size = New System.Drawing.Size(161, 20)
        Me.lblError02.StateCommon.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblError02.TabIndex = 34
        Me.lblError02.Values.Image = My.Resources.Resources._16_error
        Me.lblError02.Values.Text = "Chyba při zápisu položky"
        Me.lblError02.Visible = False
        '
        'panA02image
        '
        Me.panA02image.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.panA02image.Enabled = False
        Me.panA02image.Images.Add(CType(resources.GetObject("panA02image.Images"), System.Drawing.Image))
        Me.panA02image.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.panA02image.Location = New System.Drawing.Point(6, 5)
        Me.panA02image.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.panA02image.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panA02image.Name = "panA02image"
        Me.panA02image.ScrollButtonFadeAnimationTime = 500000
        Me.panA02image.Size = New System.Drawing.Size(75, 75)
        Me.panA02image.TabIndex = 25
        Me.panA02image.Text = "ImageSlider1"
        '
        'txNam02
        '
        Me.txNam02.Location = New System.Drawing.Point(161, 15)
        Me.txNam02.Name = "txNam02"
        Me.txNam02.Size = New System.Drawing.Size(143, 20)
        Me.txNam02.TabIndex = 1
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Location = New System.Drawing.Point(90, 15)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel20.TabIndex = 10
        Me.KryptonLabel20.Values.Text = "Název:"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Location = New System.Drawing.Point(90, 36)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel21.TabIndex = 13
        Me.KryptonLabel21.Values.Text = "Cíl:"
        '
        'txAdr02
        '
        Me.txAdr02.AllowDrop = True
        Me.txAdr02.Location = New System.Drawing.Point(161, 36)
        Me.txAdr02.Name = "txAdr02"
        Me.txAdr02.Size = New System.Drawing.Size(460, 20)
        Me.txAdr02.TabIndex = 3
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(621, 36)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(15, 20)
        Me.KryptonLabel22.TabIndex = 17
        Me.KryptonLabel22.Values.Text = "/"
        '
        'txPar02
        '
        Me.txPar02.Location = New System.Drawing.Point(636, 36)
        Me.txPar02.Name = "txPar02"
        Me.txPar02.Size = New System.Drawing.Size(178, 20)
        Me.txPar02.TabIndex = 4
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Location = New System.Drawing.Point(310, 15)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel23.TabIndex = 8
        Me.KryptonLabel23.Values.Text = "Kategorie:"
        '
        'cbKat02
        '
        Me.cbKat02.DropDownWidth = 121
        Me.cbKat02.Location = New System.Drawing.Point(382, 14)
        Me.cbKat02.Name = "cbKat02"
        Me.cbKat02.Size = New System.Drawing.Size(166, 21)
        Me.cbKat02.TabIndex = 2
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Location = New System.Drawing.Point(90, 57)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel24.TabIndex = 15
        Me.KryptonLabel24.Values.Text = "Ikona cíle:"
        '
        'txIko02
        '
        Me.txIko02.AllowDrop = True
        Me.txIko02.Location = New System.Drawing.Point(161, 57)
        Me.txIko02.Name = "txIko02"
        Me.txIko02.Size = New System.Drawing.Size(653, 20)
        Me.txIko02.TabIndex = 5
        '
        'chbtnPov02
        '
        Me.chbtnPov02.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbtnPov02.Location = New System.Drawing.Point(554, 14)
        Me.chbtnPov02.Name = "chbtnPov02"
        Me.chbtnPov02.Size = New System.Drawing.Size(72, 20)
        Me.chbtnPov02.TabIndex = 0
        Me.chbtnPov02.TabStop = False
        Me.chbtnPov02.Text = "Zobrazit"
        Me.chbtnPov02.Values.Text = "Zobrazit"
        '
        'panA03
        '
        Me.panA03.Location = New System.Drawing.Point(5, 198)
        Me.panA03.Margin = New System.Windows.Forms.Padding(5, 8, 5, 0)
        Me.panA03.Name = "panA03"
        '
        'panA03.Panel
        '
        Me.panA03.Panel.Controls.Add(Me.lblError03)
        Me.panA03.Panel.Controls.Add(Me.panA03image)
        Me.panA03.Panel.Controls.Add(Me.txNam03)
        Me.panA03.Panel.Controls.Add(Me.KryptonLabel25)
        Me.panA03.Panel.Controls.Add(Me.KryptonLabel26)
        Me.panA03.Panel.Controls.Add(Me.txAdr03)
        Me.panA03.Panel.Controls.Add(Me.KryptonLabel27)
        Me.panA03.Panel.Controls.Add(Me.txPar03)
        Me.panA03.Panel.Controls.Add(Me.KryptonLabel28)
        Me.panA03.Panel.Controls.Add(Me.cbKat03)
        Me.panA03.Panel.Controls.Add(Me.KryptonLabel29)
        Me.panA03.Panel.Controls.Add(Me.txIko03)
        Me.panA03.Panel.Controls.Add(Me.chbtnPov03)
        Me.panA03.Size = New System.Drawing.Size(829, 87)
        Me.panA03.TabIndex = 60
        '
        'lblError03
        '
        Me.lblError03.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblError03.Location = New System.Drawing.Point(632, 14)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
