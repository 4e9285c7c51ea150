Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.KryptonManager1 = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.KryptonPalette1 = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.KryptonGroup6 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonGroup12 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.uu05img1 = New System.Windows.Forms.PictureBox
        Me.uu05img2 = New System.Windows.Forms.PictureBox
        Me.uu05Start = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonGroup21 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonBorderEdge3 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge2 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLinkLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonLinkLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.KryptonCheckBox1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.imgLoad02 = New System.Windows.Forms.PictureBox
        Me.imgLoad01 = New System.Windows.Forms.PictureBox
        Me.MarqueeProgressBarControl1 = New DevExpress.XtraEditors.MarqueeProgressBarControl
        Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton8 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblUUPodmínka = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblUUAkce = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonHeader8 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.KryptonBorderEdge4 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonGroup20 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.uu12img1 = New System.Windows.Forms.PictureBox
        Me.uu12img2 = New System.Windows.Forms.PictureBox
        Me.uu12Start = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonGroup19 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.uu11img1 = New System.Windows.Forms.PictureBox
        Me.uu11img2 = New System.Windows.Forms.PictureBox
        Me.uu11Start = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonGroup18 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.uu10img1 = New System.Windows.Forms.PictureBox
        Me.uu10img2 = New System.Windows.Forms.PictureBox
        Me.uu10Start = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonGroup16 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.uu09img1 = New System.Windows.Forms.PictureBox
        Me.uu09img2 = New System.Windows.Forms.PictureBox
        Me.uu09Start = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonGroup14 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.uu08img1 = New System.Windows.Forms.PictureBox
        Me.uu08img2 = New System.Windows.Forms.PictureBox
        Me.uu08Start = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonGroup13 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.uu07img1 = New System.Windows.Forms.PictureBox
        Me.uu07img2 = New System.Windows.Forms.PictureBox
        Me.uu07Start = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonGroup8 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.uu06img1 = New System.Windows.Forms.PictureBox
        Me.uu06img2 = New System.Windows.Forms.PictureBox
        Me.uu06Start = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonGroup11 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.uu04img1 = New System.Windows.Forms.PictureBox
        Me.uu04img2 = New System.Windows.Forms.PictureBox
        Me.uu04Start = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonGroup10 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.uu03img1 = New System.Windows.Forms.PictureBox
        Me.uu03img2 = New System.Windows.Forms.PictureBox
        Me.uu03Start = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonGroup9 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.uu02img1 = New System.Windows.Forms.PictureBox
        Me.uu02img2 = New System.Windows.Forms.PictureBox
        Me.uu02Start = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonGroup7 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.uu01img1 = New System.Windows.Forms.PictureBox
        Me.uu01img2 = New System.Windows.Forms.PictureBox
        Me.uu01Start = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonHeader7 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.bgSlot1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.tempTrans1 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.hbtnSlot1 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.panHudba = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.lblPlayerTime = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl
        Me.lblPlayerName = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonButton11 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton10 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonCheckButton1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonButton9 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.chbtnSpořič = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonButton7 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.chbtnOdhlásit = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.cbUloženéÚlohy = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.chbtnVypnout = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.chbtnHudba = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.chbtnUspat = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonButton5 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.chbtnSpustit = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonTextBox1 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.chbtnHibernovat = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonBorderEdge9 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.chbtnRestarovat = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.ProgressBar1 = New DevExpress.XtraEditors.MarqueeProgressBarControl
        Me.chbtnProbudit = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.chbtnMonitorZ = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnStop = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.chbtnZpráva = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.chbObnovitOkno = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.chbtnMonitorV = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnStart = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.chbtnInternet = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.lblErrorLog = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.chbtnDownload = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.chbtnUpload = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.beRAM = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.lblRamS = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblRamP = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.tbRamSec = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
        Me.tbRamProc = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
        Me.lblRamDefault = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.pbRAM = New DevExpress.XtraEditors.ProgressBarControl
        Me.rbRAM = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.beCPU = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.lblCpuS = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblCpuP = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.tbCpuSec = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
        Me.tbCpuProc = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
        Me.lblCpuDefault = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.rbCPU = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.btnSave2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnOpen1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.lblUpř3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblUpř2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblUpř1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.tbUpř3 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.tbUpř2 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.tbUpř1 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.tbDatumČas = New ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
        Me.tbCdSec = New ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
        Me.tbCdMin = New ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
        Me.tbCdHour = New ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
        Me.tbDatumDatum = New ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
        Me.tbČasČas = New ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
        Me.rbCountDown = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.rbDateAndTime = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.rbTime = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.lblPopisAkce = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.pbCPU = New DevExpress.XtraEditors.ProgressBarControl
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage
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
        Me.KryptonCheckSet1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.timPlán = New System.Windows.Forms.Timer(Me.components)
        Me.timWakeup = New System.Windows.Forms.Timer(Me.components)
        Me.bgwUploader = New System.ComponentModel.BackgroundWorker
        Me.timNow = New System.Windows.Forms.Timer(Me.components)
        Me.timPlayer = New System.Windows.Forms.Timer(Me.components)
        Me.timNeaktivováno = New System.Windows.Forms.Timer(Me.components)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.KryptonGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup6.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup6.Panel.SuspendLayout()
        Me.KryptonGroup6.SuspendLayout()
        CType(Me.KryptonGroup12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup12.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup12.Panel.SuspendLayout()
        Me.KryptonGroup12.SuspendLayout()
        CType(Me.uu05img1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uu05img2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup21.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup21.Panel.SuspendLayout()
        Me.KryptonGroup21.SuspendLayout()
        CType(Me.imgLoad02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLoad01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarqueeProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup20.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup20.Panel.SuspendLayout()
        Me.KryptonGroup20.SuspendLayout()
        CType(Me.uu12img1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uu12img2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup19.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup19.Panel.SuspendLayout()
        Me.KryptonGroup19.SuspendLayout()
        CType(Me.uu11img1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uu11img2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup18.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup18.Panel.SuspendLayout()
        Me.KryptonGroup18.SuspendLayout()
        CType(Me.uu10img1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uu10img2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup16.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup16.Panel.SuspendLayout()
        Me.KryptonGroup16.SuspendLayout()
        CType(Me.uu09img1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uu09img2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup14.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup14.Panel.SuspendLayout()
        Me.KryptonGroup14.SuspendLayout()
        CType(Me.uu08img1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uu08img2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup13.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup13.Panel.SuspendLayout()
        Me.KryptonGroup13.SuspendLayout()
        CType(Me.uu07img1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uu07img2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup8.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup8.Panel.SuspendLayout()
        Me.KryptonGroup8.SuspendLayout()
        CType(Me.uu06img1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uu06img2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup11.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup11.Panel.SuspendLayout()
        Me.KryptonGroup11.SuspendLayout()
        CType(Me.uu04img1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uu04img2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup10.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup10.Panel.SuspendLayout()
        Me.KryptonGroup10.SuspendLayout()
        CType(Me.uu03img1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uu03img2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup9.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup9.Panel.SuspendLayout()
        Me.KryptonGroup9.SuspendLayout()
        CType(Me.uu02img1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uu02img2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup7.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup7.Panel.SuspendLayout()
        Me.KryptonGroup7.SuspendLayout()
        CType(Me.uu01img1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uu01img2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.bgSlot1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bgSlot1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bgSlot1.Panel.SuspendLayout()
        Me.bgSlot1.SuspendLayout()
        CType(Me.panHudba, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panHudba.SuspendLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbUloženéÚlohy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBar1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRAM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCPU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage9.SuspendLayout()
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
        CType(Me.KryptonCheckSet1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.KryptonPalette1.HeaderStyles.HeaderCommon.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Switch25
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
        Me.XtraTabPage1.Controls.Add(Me.KryptonGroup6)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage1.Text = "Uložené úlohy"
        '
        'KryptonGroup6
        '
        Me.KryptonGroup6.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup6.Name = "KryptonGroup6"
        '
        'KryptonGroup6.Panel
        '
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonGroup12)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonGroup21)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonGroup20)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonGroup19)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonGroup18)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonGroup16)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonGroup14)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonGroup13)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonGroup8)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonGroup11)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonGroup10)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonGroup9)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonGroup7)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonHeader7)
        Me.KryptonGroup6.Size = New System.Drawing.Size(858, 416)
        Me.KryptonGroup6.TabIndex = 8
        '
        'KryptonGroup12
        '
        Me.KryptonGroup12.Location = New System.Drawing.Point(684, 37)
        Me.KryptonGroup12.Name = "KryptonGroup12"
        '
        'KryptonGroup12.Panel
        '
        Me.KryptonGroup12.Panel.Controls.Add(Me.uu05img1)
        Me.KryptonGroup12.Panel.Controls.Add(Me.uu05img2)
        Me.KryptonGroup12.Panel.Controls.Add(Me.uu05Start)
        Me.KryptonGroup12.Size = New System.Drawing.Size(160, 118)
        Me.KryptonGroup12.TabIndex = 160
        '
        'uu05img1
        '
        Me.uu05img1.BackColor = System.Drawing.Color.White
        Me.uu05img1.Location = New System.Drawing.Point(7, 34)
        Me.uu05img1.Name = "uu05img1"
        Me.uu05img1.Size = New System.Drawing.Size(72, 72)
        Me.uu05img1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu05img1.TabIndex = 154
        Me.uu05img1.TabStop = False
        '
        'uu05img2
        '
        Me.uu05img2.BackColor = System.Drawing.Color.White
        Me.uu05img2.Location = New System.Drawing.Point(79, 34)
        Me.uu05img2.Name = "uu05img2"
        Me.uu05img2.Size = New System.Drawing.Size(72, 72)
        Me.uu05img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu05img2.TabIndex = 152
        Me.uu05img2.TabStop = False
        '
        'uu05Start
        '
        Me.uu05Start.Dock = System.Windows.Forms.DockStyle.Top
        Me.uu05Start.Location = New System.Drawing.Point(0, 0)
        Me.uu05Start.Name = "uu05Start"
        Me.uu05Start.Size = New System.Drawing.Size(158, 25)
        Me.uu05Start.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.uu05Start.TabIndex = 27
        Me.uu05Start.TabStop = False
        Me.uu05Start.Values.Text = "-"
        '
        'KryptonGroup21
        '
        Me.KryptonGroup21.Location = New System.Drawing.Point(180, 287)
        Me.KryptonGroup21.Name = "KryptonGroup21"
        '
        'KryptonGroup21.Panel
        '
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonBorderEdge3)
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonBorderEdge2)
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonLabel31)
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonLinkLabel5)
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonLinkLabel4)
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonLinkLabel3)
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonLinkLabel2)
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonCheckBox1)
        Me.KryptonGroup21.Panel.Controls.Add(Me.imgLoad02)
        Me.KryptonGroup21.Panel.Controls.Add(Me.imgLoad01)
        Me.KryptonGroup21.Panel.Controls.Add(Me.MarqueeProgressBarControl1)
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonButton4)
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonButton8)
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonLabel38)
        Me.KryptonGroup21.Panel.Controls.Add(Me.lblUUPodmínka)
        Me.KryptonGroup21.Panel.Controls.Add(Me.lblUUAkce)
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonHeader8)
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonBorderEdge4)
        Me.KryptonGroup21.Size = New System.Drawing.Size(495, 118)
        Me.KryptonGroup21.TabIndex = 168
        '
        'KryptonBorderEdge3
        '
        Me.KryptonBorderEdge3.AutoSize = False
        Me.KryptonBorderEdge3.Location = New System.Drawing.Point(196, 37)
        Me.KryptonBorderEdge3.Name = "KryptonBorderEdge3"
        Me.KryptonBorderEdge3.Size = New System.Drawing.Size(1, 72)
        Me.KryptonBorderEdge3.Text = "KryptonBorderEdge3"
        '
        'KryptonBorderEdge2
        '
        Me.KryptonBorderEdge2.AutoSize = False
        Me.KryptonBorderEdge2.Location = New System.Drawing.Point(286, 37)
        Me.KryptonBorderEdge2.Name = "KryptonBorderEdge2"
        Me.KryptonBorderEdge2.Size = New System.Drawing.Size(1, 72)
        Me.KryptonBorderEdge2.Text = "KryptonBorderEdge2"
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Location = New System.Drawing.Point(208, 87)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel31.TabIndex = 170
        Me.KryptonLabel31.Values.Text = "Chyba:"
        Me.KryptonLabel31.Visible = False
        '
        'KryptonLinkLabel5
        '
        Me.KryptonLinkLabel5.Location = New System.Drawing.Point(252, 87)
        Me.KryptonLinkLabel5.Name = "KryptonLinkLabel5"
        Me.KryptonLinkLabel5.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel5.TabIndex = 169
        Me.KryptonLinkLabel5.TabStop = False
        Me.KryptonLinkLabel5.Values.Image = Global.Gold_TimeOff.My.Resources.Resources._16_error
        Me.KryptonLinkLabel5.Values.Text = ""
        Me.KryptonLinkLabel5.Visible = False
        '
        'KryptonLinkLabel4
        '
        Me.KryptonLinkLabel4.Location = New System.Drawing.Point(252, 57)
        Me.KryptonLinkLabel4.Name = "KryptonLinkLabel4"
        Me.KryptonLinkLabel4.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel4.TabIndex = 168
        Me.KryptonLinkLabel4.TabStop = False
        Me.KryptonLinkLabel4.Values.Image = Global.Gold_TimeOff.My.Resources.Resources._16_info
        Me.KryptonLinkLabel4.Values.Text = ""
        '
        'KryptonLinkLabel3
        '
        Me.KryptonLinkLabel3.Location = New System.Drawing.Point(230, 57)
        Me.KryptonLinkLabel3.Name = "KryptonLinkLabel3"
        Me.KryptonLinkLabel3.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel3.TabIndex = 167
        Me.KryptonLinkLabel3.TabStop = False
        Me.KryptonLinkLabel3.Values.Image = Global.Gold_TimeOff.My.Resources.Resources._16_info
        Me.KryptonLinkLabel3.Values.Text = ""
        '
        'KryptonLinkLabel2
        '
        Me.KryptonLinkLabel2.Location = New System.Drawing.Point(208, 57)
        Me.KryptonLinkLabel2.Name = "KryptonLinkLabel2"
        Me.KryptonLinkLabel2.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel2.TabIndex = 166
        Me.KryptonLinkLabel2.TabStop = False
        Me.KryptonLinkLabel2.Values.Image = Global.Gold_TimeOff.My.Resources.Resources._16_info
        Me.KryptonLinkLabel2.Values.Text = ""
        '
        'KryptonCheckBox1
        '
        Me.KryptonCheckBox1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonCheckBox1.Location = New System.Drawing.Point(299, 37)
        Me.KryptonCheckBox1.Name = "KryptonCheckBox1"
        Me.KryptonCheckBox1.Size = New System.Drawing.Size(192, 20)
        Me.KryptonCheckBox1.TabIndex = 165
        Me.KryptonCheckBox1.TabStop = False
        Me.KryptonCheckBox1.Text = "Minutu před akcí obnovit okno"
        Me.KryptonCheckBox1.Values.Text = "Minutu před akcí obnovit okno"
        '
        'imgLoad02
        '
        Me.imgLoad02.BackColor = System.Drawing.Color.White
        Me.imgLoad02.Location = New System.Drawing.Point(6, 75)
        Me.imgLoad02.Name = "imgLoad02"
        Me.imgLoad02.Size = New System.Drawing.Size(34, 36)
        Me.imgLoad02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgLoad02.TabIndex = 164
        Me.imgLoad02.TabStop = False
        '
        'imgLoad01
        '
        Me.imgLoad01.BackColor = System.Drawing.Color.White
        Me.imgLoad01.Location = New System.Drawing.Point(6, 36)
        Me.imgLoad01.Name = "imgLoad01"
        Me.imgLoad01.Size = New System.Drawing.Size(34, 36)
        Me.imgLoad01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgLoad01.TabIndex = 163
        Me.imgLoad01.TabStop = False
        '
        'MarqueeProgressBarControl1
        '
        Me.MarqueeProgressBarControl1.EditValue = 0
        Me.MarqueeProgressBarControl1.Enabled = False
        Me.MarqueeProgressBarControl1.Location = New System.Drawing.Point(299, 63)
        Me.MarqueeProgressBarControl1.Name = "MarqueeProgressBarControl1"
        Me.MarqueeProgressBarControl1.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.MarqueeProgressBarControl1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MarqueeProgressBarControl1.Size = New System.Drawing.Size(186, 18)
        Me.MarqueeProgressBarControl1.TabIndex = 162
        '
        'KryptonButton4
        '
        Me.KryptonButton4.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom2
        Me.KryptonButton4.Enabled = False
        Me.KryptonButton4.Location = New System.Drawing.Point(392, 84)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(93, 25)
        Me.KryptonButton4.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton4.TabIndex = 161
        Me.KryptonButton4.TabStop = False
        Me.KryptonButton4.Values.Text = "Zastavit plán"
        '
        'KryptonButton8
        '
        Me.KryptonButton8.Enabled = False
        Me.KryptonButton8.Location = New System.Drawing.Point(299, 84)
        Me.KryptonButton8.Name = "KryptonButton8"
        Me.KryptonButton8.Size = New System.Drawing.Size(92, 25)
        Me.KryptonButton8.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton8.TabIndex = 160
        Me.KryptonButton8.TabStop = False
        Me.KryptonButton8.Values.Text = "Spustit plán"
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.Location = New System.Drawing.Point(208, 37)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel38.TabIndex = 159
        Me.KryptonLabel38.Values.Text = "Upřesnění"
        '
        'lblUUPodmínka
        '
        Me.lblUUPodmínka.Location = New System.Drawing.Point(48, 73)
        Me.lblUUPodmínka.Name = "lblUUPodmínka"
        Me.lblUUPodmínka.Size = New System.Drawing.Size(118, 36)
        Me.lblUUPodmínka.TabIndex = 157
        Me.lblUUPodmínka.Values.Text = "Datum a čas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "12.12.2012 12:12:12"
        '
        'lblUUAkce
        '
        Me.lblUUAkce.Location = New System.Drawing.Point(48, 37)
        Me.lblUUAkce.Name = "lblUUAkce"
        Me.lblUUAkce.Size = New System.Drawing.Size(66, 36)
        Me.lblUUAkce.TabIndex = 156
        Me.lblUUAkce.Values.Text = "Akce" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hibernace"
        '
        'KryptonHeader8
        '
        Me.KryptonHeader8.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader8.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader8.Name = "KryptonHeader8"
        Me.KryptonHeader8.Size = New System.Drawing.Size(493, 30)
        Me.KryptonHeader8.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader8.TabIndex = 1
        Me.KryptonHeader8.Values.Description = ""
        Me.KryptonHeader8.Values.Heading = "Název úlohy"
        Me.KryptonHeader8.Values.Image = Nothing
        '
        'KryptonBorderEdge4
        '
        Me.KryptonBorderEdge4.AutoSize = False
        Me.KryptonBorderEdge4.Location = New System.Drawing.Point(361, 84)
        Me.KryptonBorderEdge4.Name = "KryptonBorderEdge4"
        Me.KryptonBorderEdge4.Size = New System.Drawing.Size(54, 25)
        Me.KryptonBorderEdge4.Text = "KryptonBorderEdge4"
        '
        'KryptonGroup20
        '
        Me.KryptonGroup20.Location = New System.Drawing.Point(684, 287)
        Me.KryptonGroup20.Name = "KryptonGroup20"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
