Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'UWAGA: následující procedura je vyžadována Návrhářem Windows
    'Upravovat ji lze v Návrháři Windows. 
    'Neupravovat v editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.tbActOverMail.Enabled = False
        Me.tbActOverMail.Location = New System.Drawing.Point(217, 226)
        Me.tbActOverMail.Name = "tbActOverMail"
        Me.tbActOverMail.Size = New System.Drawing.Size(136, 20)
        Me.tbActOverMail.TabIndex = 1
        Me.tbActOverMail.TabStop = False
        Me.tbActOverKlic.Enabled = False
        Me.tbActOverKlic.Location = New System.Drawing.Point(217, 246)
        Me.tbActOverKlic.Mask = "0000-0000-0000-0000"
        Me.tbActOverKlic.Name = "tbActOverKlic"
        Me.tbActOverKlic.Size = New System.Drawing.Size(136, 20)
        Me.tbActOverKlic.TabIndex = 2
        Me.tbActOverKlic.TabStop = False
        Me.tbActOverKlic.Text = "    -    -    -"
        Me.KryptonLabel6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel6.Location = New System.Drawing.Point(277, 174)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel6.TabIndex = 12
        Me.KryptonLabel6.Values.Text = "55707"
        Me.KryptonLabel7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel7.Location = New System.Drawing.Point(129, 116)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(102, 20)
        Me.KryptonLabel7.TabIndex = 11
        Me.KryptonLabel7.Values.Text = "Offline aktivace"
        Me.KryptonLabel10.Location = New System.Drawing.Point(129, 246)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(84, 20)
        Me.KryptonLabel10.TabIndex = 7
        Me.KryptonLabel10.Values.Text = "Aktivační klíč:"
        Me.KryptonLabel5.Location = New System.Drawing.Point(129, 67)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(249, 36)
        Me.KryptonLabel5.TabIndex = 9
        Me.KryptonLabel5.Values.Text = "Online aktivace proběhne během pár vteřin." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Není potřeba zadávat em" & _
            "alovou adresu."
        Me.KryptonLabel9.Location = New System.Drawing.Point(129, 226)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(42, 20)
        Me.KryptonLabel9.TabIndex = 6
        Me.KryptonLabel9.Values.Text = "Email:"
        Me.KryptonBorderEdge1.AutoSize = False
        Me.KryptonBorderEdge1.Location = New System.Drawing.Point(129, 109)
        Me.KryptonBorderEdge1.Name = "KryptonBorderEdge1"
        Me.KryptonBorderEdge1.Size = New System.Drawing.Size(413, 1)
        Me.KryptonBorderEdge1.Text = "KryptonBorderEdge1"
        Me.btnAktOnline.Enabled = False
        Me.btnAktOnline.Location = New System.Drawing.Point(425, 78)
        Me.btnAktOnline.Name = "btnAktOnline"
        Me.btnAktOnline.Size = New System.Drawing.Size(117, 25)
        Me.btnAktOnline.TabIndex = 0
        Me.btnAktOnline.TabStop = False
        Me.btnAktOnline.Values.Text = "Online aktivace"
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel1.Location = New System.Drawing.Point(129, 41)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLabel1.TabIndex = 3
        Me.KryptonLabel1.Values.Text = "Online aktivace"
        Me.KryptonButton6.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Form
        Me.KryptonButton6.Enabled = False
        Me.KryptonButton6.Location = New System.Drawing.Point(425, 132)
        Me.KryptonButton6.Name = "KryptonButton6"
        Me.KryptonButton6.Size = New System.Drawing.Size(117, 25)
        Me.KryptonButton6.TabIndex = 0
        Me.KryptonButton6.TabStop = False
        Me.KryptonButton6.Values.Text = "Otevřít formulář"
        Me.SlideAktiv_img.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.SlideAktiv_img.Enabled = False
        Me.SlideAktiv_img.Images.Add(CType(resources.GetObject("SlideAktiv_img.Images"), System.Drawing.Image))
        Me.SlideAktiv_img.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.SlideAktiv_img.Location = New System.Drawing.Point(13, 41)
        Me.SlideAktiv_img.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.SlideAktiv_img.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SlideAktiv_img.Name = "SlideAktiv_img"
        Me.SlideAktiv_img.ScrollButtonFadeAnimationTime = 500000
        Me.SlideAktiv_img.Size = New System.Drawing.Size(110, 225)
        Me.SlideAktiv_img.TabIndex = 4
        Me.SlideAktiv_img.Text = "ImageSlider1"
        Me.KryptonLabel4.Location = New System.Drawing.Point(129, 142)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(382, 52)
        Me.KryptonLabel4.TabIndex = 3
        Me.KryptonLabel4.Values.Text = "Přejděte na aktivační formulář, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kde po vyplnění údajů obdrží" & _
            "te do emailové schránky aktivační data. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Jako ID progr" & _
            "amu zadejte:"
        Me.KryptonHeader3.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader3.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader3.Name = "KryptonHeader3"
        Me.KryptonHeader3.Size = New System.Drawing.Size(554, 30)
        Me.KryptonHeader3.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader3.TabIndex = 0
        Me.KryptonHeader3.Values.Description = "Aktivace odemkne všechny funkce"
        Me.KryptonHeader3.Values.Heading = "Aktivace"
        Me.KryptonHeader3.Values.Image = Nothing
        Me.lblOnlineAktivace.AutoSize = False
        Me.lblOnlineAktivace.Location = New System.Drawing.Point(428, 80)
        Me.lblOnlineAktivace.Name = "lblOnlineAktivace"
        Me.lblOnlineAktivace.Size = New System.Drawing.Size(110, 21)
        Me.lblOnlineAktivace.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.lblOnlineAktivace.TabIndex = 15
        Me.lblOnlineAktivace.Values.Text = "Ověřování klíče"
        Me.KryptonGroup1.Location = New System.Drawing.Point(12, 143)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        Me.KryptonGroup1.Panel.Controls.Add(Me.btnAktualizovat)
        Me.KryptonGroup1.Panel.Controls.Add(Me.lblAktualizovat)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel11)
        Me.KryptonGroup1.Panel.Controls.Add(Me.SlideAktual_img)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonHeader2)
        Me.KryptonGroup1.Size = New System.Drawing.Size(295, 132)
        Me.KryptonGroup1.TabIndex = 4
        Me.btnAktualizovat.Location = New System.Drawing.Point(163, 93)
        Me.btnAktualizovat.Name = "btnAktualizovat"
        Me.btnAktualizovat.Size = New System.Drawing.Size(117, 25)
        Me.btnAktualizovat.TabIndex = 11
        Me.btnAktualizovat.TabStop = False
        Me.btnAktualizovat.Values.Text = "Aktualizovat"
        Me.btnAktualizovat.Visible = False
        Me.lblAktualizovat.Location = New System.Drawing.Point(129, 67)
        Me.lblAktualizovat.Name = "lblAktualizovat"
        Me.lblAktualizovat.Size = New System.Drawing.Size(158, 20)
        Me.lblAktualizovat.TabIndex = 10
        Me.lblAktualizovat.Values.Text = "Probíhá hledání nové verze"
        Me.KryptonLabel11.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel11.Location = New System.Drawing.Point(129, 41)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(129, 20)
        Me.KryptonLabel11.TabIndex = 5
        Me.KryptonLabel11.Values.Text = "Kontrola aktualizace"
        Me.SlideAktual_img.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.SlideAktual_img.Enabled = False
        Me.SlideAktual_img.Images.Add(CType(resources.GetObject("SlideAktual_img.Images"), System.Drawing.Image))
        Me.SlideAktual_img.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.SlideAktual_img.Location = New System.Drawing.Point(13, 41)
        Me.SlideAktual_img.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.SlideAktual_img.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SlideAktual_img.Name = "SlideAktual_img"
        Me.SlideAktual_img.ScrollButtonFadeAnimationTime = 500000
        Me.SlideAktual_img.Size = New System.Drawing.Size(110, 77)
        Me.SlideAktual_img.TabIndex = 4
        Me.SlideAktual_img.Text = "ImageSlider1"
        Me.KryptonHeader2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader2.Name = "KryptonHeader2"
        Me.KryptonHeader2.Size = New System.Drawing.Size(293, 30)
        Me.KryptonHeader2.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader2.TabIndex = 0
        Me.KryptonHeader2.Values.Description = ""
        Me.KryptonHeader2.Values.Heading = "Aktualizace"
        Me.KryptonHeader2.Values.Image = Nothing
        Me.KryptonButton2.Location = New System.Drawing.Point(164, 3)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(21, 25)
        Me.KryptonButton2.TabIndex = 0
        Me.KryptonButton2.Values.Text = "KryptonButton2"
        Me.KryptonButton2.Visible = False
        Me.panStavProgramu.Location = New System.Drawing.Point(670, 1)
        Me.panStavProgramu.Name = "panStavProgramu"
        Me.panStavProgramu.Panel.Controls.Add(Me.KryptonButton2)
        Me.panStavProgramu.Panel.Controls.Add(Me.btnVyřešit)
        Me.panStavProgramu.Panel.Controls.Add(Me.SlideAktivace)
        Me.panStavProgramu.Panel.Controls.Add(Me.KryptonLabel2)
        Me.panStavProgramu.Panel.Controls.Add(Me.SlideAktualizace)
        Me.panStavProgramu.Panel.Controls.Add(Me.KryptonLabel3)
        Me.panStavProgramu.Panel.Controls.Add(Me.KryptonHeader1)
        Me.panStavProgramu.Size = New System.Drawing.Size(214, 153)
        Me.panStavProgramu.StateCommon.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.panStavProgramu.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.panStavProgramu.TabIndex = 3
        Me.panStavProgramu.Visible = False
        Me.btnVyřešit.Enabled = False
        Me.btnVyřešit.Location = New System.Drawing.Point(13, 116)
        Me.btnVyřešit.Name = "btnVyřešit"
        Me.btnVyřešit.Size = New System.Drawing.Size(186, 25)
        Me.btnVyřešit.TabIndex = 0
        Me.btnVyřešit.Values.Text = "Vyřešit objevené problémy"
        Me.SlideAktivace.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SlideAktivace.Enabled = False
        Me.SlideAktivace.Images.Add(CType(resources.GetObject("SlideAktivace.Images"), System.Drawing.Image))
        Me.SlideAktivace.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.SlideAktivace.Location = New System.Drawing.Point(109, 52)
        Me.SlideAktivace.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.SlideAktivace.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SlideAktivace.Name = "SlideAktivace"
        Me.SlideAktivace.ScrollButtonFadeAnimationTime = 5000
        Me.SlideAktivace.Size = New System.Drawing.Size(90, 58)
        Me.SlideAktivace.TabIndex = 8
        Me.SlideAktivace.Text = "ImageSlider1"
        Me.KryptonLabel2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel2.Location = New System.Drawing.Point(109, 32)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel2.TabIndex = 7
        Me.KryptonLabel2.Values.Text = "Aktivace"
        Me.SlideAktualizace.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.SlideAktualizace.Enabled = False
        Me.SlideAktualizace.Images.Add(CType(resources.GetObject("SlideAktualizace.Images"), System.Drawing.Image))
        Me.SlideAktualizace.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.SlideAktualizace.Location = New System.Drawing.Point(13, 52)
        Me.SlideAktualizace.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.SlideAktualizace.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SlideAktualizace.Name = "SlideAktualizace"
        Me.SlideAktualizace.ScrollButtonFadeAnimationTime = 500000
        Me.SlideAktualizace.Size = New System.Drawing.Size(90, 58)
        Me.SlideAktualizace.TabIndex = 4
        Me.SlideAktualizace.Text = "ImageSlider1"
        Me.KryptonLabel3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel3.Location = New System.Drawing.Point(13, 32)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(94, 20)
        Me.KryptonLabel3.TabIndex = 4
        Me.KryptonLabel3.Values.Text = "Aktuální verze"
        Me.KryptonHeader1.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny1})
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(212, 30)
        Me.KryptonHeader1.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader1.TabIndex = 0
        Me.KryptonHeader1.Values.Description = ""
        Me.KryptonHeader1.Values.Heading = "Stav programu"
        Me.KryptonHeader1.Values.Image = Nothing
        Me.ButtonSpecAny1.Image = CType(resources.GetObject("ButtonSpecAny1.Image"), System.Drawing.Image)
        Me.ButtonSpecAny1.UniqueName = "C080CD0C46714230D082D8A9BD86E1AB"
        Me.timAktualizace.Enabled = True
        Me.timAktualizace.Interval = 2500
        Me.timStavProgramu.Interval = 2000
        Me.timOProgramu.Interval = 2000
        Me.KryptonCheckSet1.CheckButtons.Add(Me.chbtnVypnout)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.chbtnRestarovat)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.chbtnUspat)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.chbtnHibernovat)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.chbtnOdhlásit)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.chbtnHudba)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.chbtnSpustit)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.chbtnZpráva)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.chbtnDownload)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.chbtnUpload)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.chbtnInternet)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.chbtnMonitorZ)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.chbtnMonitorV)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.chbtnProbudit)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.chbtnSpořič)
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.timPlán.Interval = 1000
        Me.timWakeup.Interval = 2500
        Me.timNow.Enabled = True
        Me.timNow.Interval = 1000
        Me.timPlayer.Interval = 1000
        Me.timNeaktivováno.Interval = 1500
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 462)
        Me.Controls.Add(Me.panStavProgramu)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 500)
        Me.MinimumSize = New System.Drawing.Size(900, 500)
        Me.Name = "Form1"
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Text = "Gold! TimeOff 7"
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.KryptonGroup6.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup6.Panel.ResumeLayout(False)
        Me.KryptonGroup6.Panel.PerformLayout()
        CType(Me.KryptonGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup6.ResumeLayout(False)
        CType(Me.KryptonGroup12.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup12.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup12.ResumeLayout(False)
        CType(Me.uu05img1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uu05img2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup21.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup21.Panel.ResumeLayout(False)
        Me.KryptonGroup21.Panel.PerformLayout()
        CType(Me.KryptonGroup21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup21.ResumeLayout(False)
        CType(Me.imgLoad02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLoad01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarqueeProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup20.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup20.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup20.ResumeLayout(False)
        CType(Me.uu12img1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uu12img2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup19.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup19.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup19.ResumeLayout(False)
        CType(Me.uu11img1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uu11img2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup18.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup18.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup18.ResumeLayout(False)
        CType(Me.uu10img1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uu10img2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup16.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup16.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup16.ResumeLayout(False)
        CType(Me.uu09img1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uu09img2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup14.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup14.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup14.ResumeLayout(False)
        CType(Me.uu08img1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uu08img2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup13.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup13.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup13.ResumeLayout(False)
        CType(Me.uu07img1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uu07img2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup8.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup8.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup8.ResumeLayout(False)
        CType(Me.uu06img1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uu06img2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup11.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup11.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup11.ResumeLayout(False)
        CType(Me.uu04img1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uu04img2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup10.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup10.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup10.ResumeLayout(False)
        CType(Me.uu03img1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uu03img2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup9.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup9.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup9.ResumeLayout(False)
        CType(Me.uu02img1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uu02img2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup7.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup7.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup7.ResumeLayout(False)
        CType(Me.uu01img1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uu01img2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.bgSlot1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bgSlot1.Panel.ResumeLayout(False)
        Me.bgSlot1.Panel.PerformLayout()
        CType(Me.bgSlot1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bgSlot1.ResumeLayout(False)
        CType(Me.panHudba, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panHudba.ResumeLayout(False)
        Me.panHudba.PerformLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbUloženéÚlohy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBar1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRAM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCPU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage9.ResumeLayout(False)
        CType(Me.KryptonGroup5.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup5.Panel.ResumeLayout(False)
        Me.KryptonGroup5.Panel.PerformLayout()
        CType(Me.KryptonGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup5.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.KryptonGroup15.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup15.Panel.ResumeLayout(False)
        Me.KryptonGroup15.Panel.PerformLayout()
        CType(Me.KryptonGroup15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup15.ResumeLayout(False)
        CType(Me.KryptonGroup17.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup17.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup17.ResumeLayout(False)
        Me.XtraTabPage10.ResumeLayout(False)
        CType(Me.KryptonGroup4.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup4.Panel.ResumeLayout(False)
        Me.KryptonGroup4.Panel.PerformLayout()
        CType(Me.KryptonGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup4.ResumeLayout(False)
        CType(Me.KryptonGroup3.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup3.Panel.ResumeLayout(False)
        Me.KryptonGroup3.Panel.PerformLayout()
        CType(Me.KryptonGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.Panel.ResumeLayout(False)
        Me.KryptonGroup2.Panel.PerformLayout()
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.ResumeLayout(False)
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        Me.KryptonGroup1.Panel.PerformLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        CType(Me.panStavProgramu.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStavProgramu.Panel.ResumeLayout(False)
        Me.panStavProgramu.Panel.PerformLayout()
        CType(Me.panStavProgramu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStavProgramu.ResumeLayout(False)
        CType(Me.KryptonCheckSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
