Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        pbRAM.Location = New System.Drawing.Point(358, 247)
        pbRAM.Name = "pbRAM"
        pbRAM.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        pbRAM.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        pbRAM.Properties.ShowTitle = True
        pbRAM.Size = New System.Drawing.Size(102, 18)
        pbRAM.TabIndex = 30
        '
        'rbRAM
        '
        Me.rbRAM.Location = New System.Drawing.Point(11, 246)
        Me.rbRAM.Name = "rbRAM"
        Me.rbRAM.Size = New System.Drawing.Size(151, 20)
        Me.rbRAM.TabIndex = 15
        Me.rbRAM.Values.Text = "Využití operační paměti"
        '
        'beCPU
        '
        Me.beCPU.AutoSize = False
        Me.beCPU.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ButtonAlternate
        Me.beCPU.Location = New System.Drawing.Point(365, 220)
        Me.beCPU.Name = "beCPU"
        Me.beCPU.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.beCPU.Size = New System.Drawing.Size(1, 27)
        Me.beCPU.Text = "KryptonBorderEdge9"
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel29.Location = New System.Drawing.Point(11, 275)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(99, 20)
        Me.KryptonLabel29.TabIndex = 96
        Me.KryptonLabel29.Values.Text = "Upřesnění akce"
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel27.Location = New System.Drawing.Point(11, 118)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(185, 20)
        Me.KryptonLabel27.TabIndex = 94
        Me.KryptonLabel27.Values.Text = "Podmínka pro provedení akce"
        '
        'KryptonButton3
        '
        Me.KryptonButton3.Location = New System.Drawing.Point(505, 355)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.Size = New System.Drawing.Size(38, 25)
        Me.KryptonButton3.TabIndex = 3
        Me.KryptonButton3.TabStop = False
        Me.KryptonButton3.Values.Text = "Zavřít přehrávač"
        Me.KryptonButton3.Visible = False
        '
        'lblCpuS
        '
        Me.lblCpuS.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblCpuS.Location = New System.Drawing.Point(284, 221)
        Me.lblCpuS.Name = "lblCpuS"
        Me.lblCpuS.Size = New System.Drawing.Size(15, 20)
        Me.lblCpuS.TabIndex = 8
        Me.lblCpuS.TabStop = False
        Me.lblCpuS.Values.Text = "-"
        Me.lblCpuS.Visible = False
        '
        'lblCpuP
        '
        Me.lblCpuP.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblCpuP.Location = New System.Drawing.Point(198, 220)
        Me.lblCpuP.Name = "lblCpuP"
        Me.lblCpuP.Size = New System.Drawing.Size(15, 20)
        Me.lblCpuP.TabIndex = 7
        Me.lblCpuP.TabStop = False
        Me.lblCpuP.Values.Text = "-"
        Me.lblCpuP.Visible = False
        '
        'tbCpuSec
        '
        Me.tbCpuSec.Location = New System.Drawing.Point(281, 220)
        Me.tbCpuSec.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.tbCpuSec.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.tbCpuSec.Name = "tbCpuSec"
        Me.tbCpuSec.Size = New System.Drawing.Size(42, 22)
        Me.tbCpuSec.TabIndex = 14
        Me.tbCpuSec.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'tbCpuProc
        '
        Me.tbCpuProc.Location = New System.Drawing.Point(195, 219)
        Me.tbCpuProc.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.tbCpuProc.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.tbCpuProc.Name = "tbCpuProc"
        Me.tbCpuProc.Size = New System.Drawing.Size(42, 22)
        Me.tbCpuProc.TabIndex = 13
        Me.tbCpuProc.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblCpuDefault
        '
        Me.lblCpuDefault.Location = New System.Drawing.Point(132, 223)
        Me.lblCpuDefault.Name = "lblCpuDefault"
        Me.lblCpuDefault.Size = New System.Drawing.Size(17, 20)
        Me.lblCpuDefault.TabIndex = 17
        Me.lblCpuDefault.Values.Text = "0"
        Me.lblCpuDefault.Visible = False
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Location = New System.Drawing.Point(259, 221)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(24, 20)
        Me.KryptonLabel20.TabIndex = 19
        Me.KryptonLabel20.Values.Text = "na"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Location = New System.Drawing.Point(164, 221)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(32, 20)
        Me.KryptonLabel21.TabIndex = 65
        Me.KryptonLabel21.Values.Text = "pod"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(324, 222)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(28, 20)
        Me.KryptonLabel22.TabIndex = 21
        Me.KryptonLabel22.Values.Text = "sec"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Location = New System.Drawing.Point(238, 221)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(21, 20)
        Me.KryptonLabel23.TabIndex = 63
        Me.KryptonLabel23.Values.Text = "%"
        '
        'rbCPU
        '
        Me.rbCPU.Location = New System.Drawing.Point(11, 220)
        Me.rbCPU.Name = "rbCPU"
        Me.rbCPU.Size = New System.Drawing.Size(117, 20)
        Me.rbCPU.TabIndex = 12
        Me.rbCPU.Values.Text = "Využití procesoru"
        '
        'btnSave2
        '
        Me.btnSave2.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Form
        Me.btnSave2.Enabled = False
        Me.btnSave2.Location = New System.Drawing.Point(505, 325)
        Me.btnSave2.Name = "btnSave2"
        Me.btnSave2.Size = New System.Drawing.Size(50, 25)
        Me.btnSave2.TabIndex = 19
        Me.btnSave2.TabStop = False
        Me.btnSave2.Values.Text = "Uložit"
        '
        'btnOpen1
        '
        Me.btnOpen1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Form
        Me.btnOpen1.Enabled = False
        Me.btnOpen1.Location = New System.Drawing.Point(505, 298)
        Me.btnOpen1.Name = "btnOpen1"
        Me.btnOpen1.Size = New System.Drawing.Size(50, 25)
        Me.btnOpen1.TabIndex = 16
        Me.btnOpen1.TabStop = False
        Me.btnOpen1.Values.Text = "Otevřít"
        '
        'lblUpř3
        '
        Me.lblUpř3.Location = New System.Drawing.Point(11, 353)
        Me.lblUpř3.Name = "lblUpř3"
        Me.lblUpř3.Size = New System.Drawing.Size(66, 20)
        Me.lblUpř3.TabIndex = 35
        Me.lblUpř3.Values.Text = "Upřesnění"
        '
        'lblUpř2
        '
        Me.lblUpř2.Location = New System.Drawing.Point(11, 327)
        Me.lblUpř2.Name = "lblUpř2"
        Me.lblUpř2.Size = New System.Drawing.Size(66, 20)
        Me.lblUpř2.TabIndex = 34
        Me.lblUpř2.Values.Text = "Upřesnění"
        '
        'lblUpř1
        '
        Me.lblUpř1.Location = New System.Drawing.Point(11, 301)
        Me.lblUpř1.Name = "lblUpř1"
        Me.lblUpř1.Size = New System.Drawing.Size(66, 20)
        Me.lblUpř1.TabIndex = 33
        Me.lblUpř1.Values.Text = "Upřesnění"
        '
        'tbUpř3
        '
        Me.tbUpř3.Enabled = False
        Me.tbUpř3.Location = New System.Drawing.Point(145, 353)
        Me.tbUpř3.Name = "tbUpř3"
        Me.tbUpř3.Size = New System.Drawing.Size(354, 20)
        Me.tbUpř3.TabIndex = 20
        '
        'tbUpř2
        '
        Me.tbUpř2.Enabled = False
        Me.tbUpř2.Location = New System.Drawing.Point(145, 327)
        Me.tbUpř2.Name = "tbUpř2"
        Me.tbUpř2.Size = New System.Drawing.Size(354, 20)
        Me.tbUpř2.TabIndex = 17
        '
        'tbUpř1
        '
        Me.tbUpř1.Enabled = False
        Me.tbUpř1.Location = New System.Drawing.Point(145, 301)
        Me.tbUpř1.Name = "tbUpř1"
        Me.tbUpř1.Size = New System.Drawing.Size(354, 20)
        Me.tbUpř1.TabIndex = 15
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Location = New System.Drawing.Point(366, 195)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(28, 20)
        Me.KryptonLabel24.TabIndex = 11
        Me.KryptonLabel24.Values.Text = "sec"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Location = New System.Drawing.Point(284, 195)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(31, 20)
        Me.KryptonLabel25.TabIndex = 9
        Me.KryptonLabel25.Values.Text = "min"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Location = New System.Drawing.Point(208, 195)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(32, 20)
        Me.KryptonLabel26.TabIndex = 7
        Me.KryptonLabel26.Values.Text = "hod"
        '
        'tbDatumČas
        '
        Me.tbDatumČas.Location = New System.Drawing.Point(272, 169)
        Me.tbDatumČas.Mask = "00:00:00"
        Me.tbDatumČas.Name = "tbDatumČas"
        Me.tbDatumČas.Size = New System.Drawing.Size(100, 20)
        Me.tbDatumČas.TabIndex = 4
        Me.tbDatumČas.Text = "  :  :"
        '
        'tbCdSec
        '
        Me.tbCdSec.Location = New System.Drawing.Point(315, 195)
        Me.tbCdSec.Mask = "000"
        Me.tbCdSec.Name = "tbCdSec"
        Me.tbCdSec.Size = New System.Drawing.Size(44, 20)
        Me.tbCdSec.TabIndex = 10
        '
        'tbCdMin
        '
        Me.tbCdMin.Location = New System.Drawing.Point(240, 195)
        Me.tbCdMin.Mask = "000"
        Me.tbCdMin.Name = "tbCdMin"
        Me.tbCdMin.Size = New System.Drawing.Size(44, 20)
        Me.tbCdMin.TabIndex = 8
        '
        'tbCdHour
        '
        Me.tbCdHour.Location = New System.Drawing.Point(164, 195)
        Me.tbCdHour.Mask = "000"
        Me.tbCdHour.Name = "tbCdHour"
        Me.tbCdHour.Size = New System.Drawing.Size(44, 20)
        Me.tbCdHour.TabIndex = 6
        '
        'tbDatumDatum
        '
        Me.tbDatumDatum.Location = New System.Drawing.Point(164, 169)
        Me.tbDatumDatum.Mask = "00.00.0000"
        Me.tbDatumDatum.Name = "tbDatumDatum"
        Me.tbDatumDatum.Size = New System.Drawing.Size(100, 20)
        Me.tbDatumDatum.TabIndex = 3
        Me.tbDatumDatum.Text = "  ,  ,"
        '
        'tbČasČas
        '
        Me.tbČasČas.Location = New System.Drawing.Point(164, 143)
        Me.tbČasČas.Mask = "00:00:00"
        Me.tbČasČas.Name = "tbČasČas"
        Me.tbČasČas.Size = New System.Drawing.Size(100, 20)
        Me.tbČasČas.TabIndex = 1
        Me.tbČasČas.Text = "  :  :"
        '
        'rbCountDown
        '
        Me.rbCountDown.Location = New System.Drawing.Point(11, 196)
        Me.rbCountDown.Name = "rbCountDown"
        Me.rbCountDown.Size = New System.Drawing.Size(70, 20)
        Me.rbCountDown.TabIndex = 5
        Me.rbCountDown.Values.Text = "Odpočet"
        '
        'rbDateAndTime
        '
        Me.rbDateAndTime.Location = New System.Drawing.Point(11, 170)
        Me.rbDateAndTime.Name = "rbDateAndTime"
        Me.rbDateAndTime.Size = New System.Drawing.Size(90, 20)
        Me.rbDateAndTime.TabIndex = 2
        Me.rbDateAndTime.Values.Text = "Datum a čas"
        '
        'rbTime
        '
        Me.rbTime.Location = New System.Drawing.Point(11, 144)
        Me.rbTime.Name = "rbTime"
        Me.rbTime.Size = New System.Drawing.Size(42, 20)
        Me.rbTime.TabIndex = 0
        Me.rbTime.Values.Text = "Čas"
        '
        'lblPopisAkce
        '
        Me.lblPopisAkce.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.lblPopisAkce.Location = New System.Drawing.Point(11, 92)
        Me.lblPopisAkce.Name = "lblPopisAkce"
        Me.lblPopisAkce.Size = New System.Drawing.Size(69, 20)
        Me.lblPopisAkce.TabIndex = 16
        Me.lblPopisAkce.Values.Text = "Popis akce: "
        '
        'pbCPU
        '
        Me.pbCPU.EditValue = "50"
        Me.pbCPU.Location = New System.Drawing.Point(358, 224)
        Me.pbCPU.Name = "pbCPU"
        Me.pbCPU.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.pbCPU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pbCPU.Properties.ShowTitle = True
        Me.pbCPU.Size = New System.Drawing.Size(102, 18)
        Me.pbCPU.TabIndex = 22
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Location = New System.Drawing.Point(-1, 11)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonStandalone
        Me.KryptonPanel1.Size = New System.Drawing.Size(858, 75)
        Me.KryptonPanel1.StateCommon.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonPanel1.StateCommon.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonPanel1.StateCommon.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.HalfCut
        Me.KryptonPanel1.TabIndex = 4
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.PageVisible = False
        Me.XtraTabPage3.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage3.Text = "XtraTabPage3"
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.KryptonGroup5)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage9.Text = "Nastavení"
        '
        'KryptonGroup5
        '
        Me.KryptonGroup5.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup5.Name = "KryptonGroup5"
        '
        'KryptonGroup5.Panel
        '
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLinkLabel1)
        Me.KryptonGroup5.Panel.Controls.Add(Me.ImageSlider3)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonHeader6)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel17)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel14)
        Me.KryptonGroup5.Panel.Controls.Add(Me.chbGrEff)
        Me.KryptonGroup5.Panel.Controls.Add(Me.tbPrůhlednost)
        Me.KryptonGroup5.Panel.Controls.Add(Me.chbOnTop)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel13)
        Me.KryptonGroup5.Panel.Controls.Add(Me.chbOnTask)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel16)
        Me.KryptonGroup5.Size = New System.Drawing.Size(858, 150)
        Me.KryptonGroup5.TabIndex = 7
        '
        'KryptonLinkLabel1
        '
        Me.KryptonLinkLabel1.Location = New System.Drawing.Point(275, 118)
        Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
        Me.KryptonLinkLabel1.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel1.TabIndex = 23
        Me.KryptonLinkLabel1.TabStop = False
        Me.KryptonLinkLabel1.Values.Image = Global.Gold_TimeOff.My.Resources.Resources._16_info
        Me.KryptonLinkLabel1.Values.Text = ""
        '
        'ImageSlider3
        '
        Me.ImageSlider3.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.ImageSlider3.Enabled = False
        Me.ImageSlider3.Images.Add(CType(resources.GetObject("ImageSlider3.Images"), System.Drawing.Image))
        Me.ImageSlider3.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.ImageSlider3.Location = New System.Drawing.Point(14, 39)
        Me.ImageSlider3.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ImageSlider3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ImageSlider3.Name = "ImageSlider3"
        Me.ImageSlider3.ScrollButtonFadeAnimationTime = 500000
        Me.ImageSlider3.Size = New System.Drawing.Size(110, 98)
        Me.ImageSlider3.TabIndex = 5
        Me.ImageSlider3.Text = "ImageSlider1"
        '
        'KryptonHeader6
        '
        Me.KryptonHeader6.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader6.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader6.Name = "KryptonHeader6"
        Me.KryptonHeader6.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader6.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader6.TabIndex = 0
        Me.KryptonHeader6.Values.Description = ""
        Me.KryptonHeader6.Values.Heading = "Možnosti okna"
        Me.KryptonHeader6.Values.Image = Nothing
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(130, 39)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(122, 20)
        Me.KryptonLabel17.TabIndex = 13
        Me.KryptonLabel17.Values.Text = "Neprůhlednost okna"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(130, 117)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(139, 20)
        Me.KryptonLabel14.TabIndex = 20
        Me.KryptonLabel14.Values.Text = "Zapnout grafické efekty"
        '
        'chbGrEff
        '
        Me.chbGrEff.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbGrEff.Location = New System.Drawing.Point(347, 117)
        Me.chbGrEff.Name = "chbGrEff"
        Me.chbGrEff.Size = New System.Drawing.Size(70, 20)
        Me.chbGrEff.TabIndex = 16
        Me.chbGrEff.TabStop = False
        Me.chbGrEff.Text = "Zapnuto"
        Me.chbGrEff.Values.Text = "Zapnuto"
        '
        'tbPrůhlednost
        '
        Me.tbPrůhlednost.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlAlternate
        Me.tbPrůhlednost.DrawBackground = true
        Me.tbPrůhlednost.Location = New System.Drawing.Point(347, 39)
        Me.tbPrůhlednost.Maximum = 100
        Me.tbPrůhlednost.Minimum = 20
        Me.tbPrůhlednost.Name = "tbPrůhlednost"
        Me.tbPrůhlednost.Size = New System.Drawing.Size(135, 20)
        Me.tbPrůhlednost.TabIndex = 12
        Me.tbPrůhlednost.TabStop = False
        Me.tbPrůhlednost.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbPrůhlednost.TrackBarSize = ComponentFactory.Krypton.Toolkit.PaletteTrackBarSize.Small
        Me.tbPrůhlednost.Value = 99
        '
        'chbOnTop
        '
        Me.chbOnTop.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbOnTop.Location = New System.Drawing.Point(347, 65)
        Me.chbOnTop.Name = "chbOnTop"
        Me.chbOnTop.Size = New System.Drawing.Size(70, 20)
        Me.chbOnTop.TabIndex = 14
        Me.chbOnTop.TabStop = False
        Me.chbOnTop.Text = "Zapnuto"
        Me.chbOnTop.Values.Text = "Zapnuto"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(130, 91)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(159, 20)
        Me.KryptonLabel13.TabIndex = 19
        Me.KryptonLabel13.Values.Text = "Zobrazit na hlavním panelu"
        '
        'chbOnTask
        '
        Me.chbOnTask.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbOnTask.Location = New System.Drawing.Point(347, 91)
        Me.chbOnTask.Name = "chbOnTask"
        Me.chbOnTask.Size = New System.Drawing.Size(70, 20)
        Me.chbOnTask.TabIndex = 15
        Me.chbOnTask.TabStop = False
        Me.chbOnTask.Text = "Zapnuto"
        Me.chbOnTask.Values.Text = "Zapnuto"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(130, 65)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(110, 20)
        Me.KryptonLabel16.TabIndex = 17
        Me.KryptonLabel16.Values.Text = "Okno vždy nahoře"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.KryptonGroup15)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage4.Text = "Nápověda"
        '
        'KryptonGroup15
        '
        Me.KryptonGroup15.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup15.Name = "KryptonGroup15"
        '
        'KryptonGroup15.Panel
        '
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonTextBox2)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonHeader15)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonGroup17)
        Me.KryptonGroup15.Size = New System.Drawing.Size(858, 416)
        Me.KryptonGroup15.TabIndex = 15
        '
        'KryptonTextBox2
        '
        Me.KryptonTextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.KryptonTextBox2.Location = New System.Drawing.Point(236, 8)
        Me.KryptonTextBox2.Name = "KryptonTextBox2"
        Me.KryptonTextBox2.Size = New System.Drawing.Size(55, 20)
        Me.KryptonTextBox2.TabIndex = 12
        Me.KryptonTextBox2.TabStop = False
        Me.KryptonTextBox2.Visible = false
        '
        'KryptonHeader15
        '
        Me.KryptonHeader15.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny4})
        Me.KryptonHeader15.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader15.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader15.Name = "KryptonHeader15"
        Me.KryptonHeader15.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader15.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader15.TabIndex = 0
        Me.KryptonHeader15.Values.Description = ""
        Me.KryptonHeader15.Values.Heading = "Online nápověda"
        Me.KryptonHeader15.Values.Image = Nothing
        '
        'ButtonSpecAny4
        '
        Me.ButtonSpecAny4.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Custom2
        Me.ButtonSpecAny4.Text = "Otevřít v prohlížeči"
        Me.ButtonSpecAny4.UniqueName = "C21BD11B71494BB5019DE77661DFA3BF"
        '
        'KryptonGroup17
        '
        Me.KryptonGroup17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup17.Location = New System.Drawing.Point(11, 40)
        Me.KryptonGroup17.Name = "KryptonGroup17"
        '
        'KryptonGroup17.Panel
        '
        Me.KryptonGroup17.Panel.Controls.Add(Me.WebBrowser2)
        Me.KryptonGroup17.Size = New System.Drawing.Size(834, 364)
        Me.KryptonGroup17.TabIndex = 11
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(832, 362)
        Me.WebBrowser2.TabIndex = 10
        Me.WebBrowser2.TabStop = False
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup4)
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup3)
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup2)
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup1)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage10.Text = "O programu"
        '
        'KryptonGroup4
        '
        Me.KryptonGroup4.Location = New System.Drawing.Point(13, 281)
        Me.KryptonGroup4.Name = "KryptonGroup4"
        '
        'KryptonGroup4.Panel
        '
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonButton1)
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonLabel12)
        Me.KryptonGroup4.Panel.Controls.Add(Me.ImageSlider1)
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonHeader5)
        Me.KryptonGroup4.Size = New System.Drawing.Size(295, 142)
        Me.KryptonGroup4.TabIndex = 7
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(162, 103)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(117, 25)
        Me.KryptonButton1.TabIndex = 11
        Me.KryptonButton1.TabStop = False
        Me.KryptonButton1.Values.Text = "Přejít na web"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(128, 41)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(173, 52)
        Me.KryptonLabel12.TabIndex = 10
        Me.KryptonLabel12.Values.Text = "V připadě dotazů, připomínek "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"či problémů využijte pros"& _ 
            "ím "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"webový formulář. "
        '
        'ImageSlider1
        '
        Me.ImageSlider1.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.ImageSlider1.Enabled = False
        Me.ImageSlider1.Images.Add(CType(resources.GetObject("ImageSlider1.Images"), System.Drawing.Image))
        Me.ImageSlider1.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.ImageSlider1.Location = New System.Drawing.Point(13, 41)
        Me.ImageSlider1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ImageSlider1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ImageSlider1.Name = "ImageSlider1"
        Me.ImageSlider1.ScrollButtonFadeAnimationTime = 500000
        Me.ImageSlider1.Size = New System.Drawing.Size(110, 87)
        Me.ImageSlider1.TabIndex = 4
        Me.ImageSlider1.Text = "ImageSlider1"
        '
        'KryptonHeader5
        '
        Me.KryptonHeader5.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader5.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader5.Name = "KryptonHeader5"
        Me.KryptonHeader5.Size = New System.Drawing.Size(293, 30)
        Me.KryptonHeader5.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader5.TabIndex = 0
        Me.KryptonHeader5.Values.Description = ""
        Me.KryptonHeader5.Values.Heading = "Kontakt"
        Me.KryptonHeader5.Values.Image = Nothing
        '
        'KryptonGroup3
        '
        Me.KryptonGroup3.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup3.Name = "KryptonGroup3"
        '
        'KryptonGroup3.Panel
        '
        Me.KryptonGroup3.Panel.Controls.Add(Me.PictureBox1)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel15)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel18)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel19)
        Me.KryptonGroup3.Panel.Controls.Add(Me.ImageSlider2)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonHeader4)
        Me.KryptonGroup3.Size = New System.Drawing.Size(858, 126)
        Me.KryptonGroup3.TabIndex = 6
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(466, 31)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(390, 93)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel15.Location = New System.Drawing.Point(130, 41)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(190, 20)
        Me.KryptonLabel15.TabIndex = 15
        Me.KryptonLabel15.Values.Text = "Detailní informace o programu"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Location = New System.Drawing.Point(240, 60)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(123, 52)
        Me.KryptonLabel18.TabIndex = 14
        Me.KryptonLabel18.Values.Text = "Gold! TimeOff"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"7.0"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GTO-0700-07"& _ 
            "34-019"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(130, 60)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(104, 52)
        Me.KryptonLabel19.TabIndex = 13
        Me.KryptonLabel19.Values.Text = "Název programu:"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Verze programu:"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Interní označení:"
        '
        'ImageSlider2
        '
        Me.ImageSlider2.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.ImageSlider2.Enabled = False
        Me.ImageSlider2.Images.Add(CType(resources.GetObject("ImageSlider2.Images"), System.Drawing.Image))
        Me.ImageSlider2.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.ImageSlider2.Location = New System.Drawing.Point(14, 41)
        Me.ImageSlider2.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ImageSlider2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ImageSlider2.Name = "ImageSlider2"
        Me.ImageSlider2.ScrollButtonFadeAnimationTime = 500000
        Me.ImageSlider2.Size = New System.Drawing.Size(110, 71)
        Me.ImageSlider2.TabIndex = 5
        Me.ImageSlider2.Text = "ImageSlider1"
        '
        'KryptonHeader4
        '
        Me.KryptonHeader4.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader4.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader4.Name = "KryptonHeader4"
        Me.KryptonHeader4.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader4.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader4.TabIndex = 0
        Me.KryptonHeader4.Values.Description = ""
        Me.KryptonHeader4.Values.Heading = "O programu"
        Me.KryptonHeader4.Values.Image = Nothing
        '
        'KryptonGroup2
        '
        Me.KryptonGroup2.Location = New System.Drawing.Point(313, 143)
        Me.KryptonGroup2.Name = "KryptonGroup2"
        '
        'KryptonGroup2.Panel
        '
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel8)
        Me.KryptonGroup2.Panel.Controls.Add(Me.nwebbrowser)
        Me.KryptonGroup2.Panel.Controls.Add(Me.btnUložitKlíč)
        Me.KryptonGroup2.Panel.Controls.Add(Me.tbActOverMail)
        Me.KryptonGroup2.Panel.Controls.Add(Me.tbActOverKlic)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel6)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel7)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel10)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel5)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel9)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonBorderEdge1)
        Me.KryptonGroup2.Panel.Controls.Add(Me.btnAktOnline)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel1)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonButton6)
        Me.KryptonGroup2.Panel.Controls.Add(Me.SlideAktiv_img)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel4)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonHeader3)
        Me.KryptonGroup2.Panel.Controls.Add(Me.lblOnlineAktivace)
        Me.KryptonGroup2.Size = New System.Drawing.Size(556, 280)
        Me.KryptonGroup2.TabIndex = 5
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(129, 200)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(244, 20)
        Me.KryptonLabel8.TabIndex = 13
        Me.KryptonLabel8.Values.Text = "Zadejte získané údaje z aktivačního emailu:"
        '
        'nwebbrowser
        '
        Me.nwebbrowser.Location = New System.Drawing.Point(396, 37)
        Me.nwebbrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.nwebbrowser.Name = "nwebbrowser"
        Me.nwebbrowser.Size = New System.Drawing.Size(146, 20)
        Me.nwebbrowser.TabIndex = 4
        Me.nwebbrowser.Visible = false
        '
        'btnUložitKlíč
        '
        Me.btnUložitKlíč.Enabled = False
        Me.btnUložitKlíč.Location = New System.Drawing.Point(425, 241)
        Me.btnUložitKlíč.Name = "btnUložitKlíč"
        Me.btnUložitKlíč.Size = New System.Drawing.Size(117, 25)
        Me.btnUložitKlíč.TabIndex = 3
        Me.btnUložitKlíč.TabStop = False
        Me.btnUložitKlíč.Values.Text = "Uložit klíč"
        '
        End Sub
End Class
