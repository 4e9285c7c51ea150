Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Poznámka: následující postup vyžaduje Panel aplikace jazyka Visual Basic Designer.
    'Možná jej upravíte jeho použitím nástroje Designer. Neupravujte jej pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonGroup20.Panel.Controls.Add(Me.uu12img1)
        Me.KryptonGroup20.Panel.Controls.Add(Me.uu12img2)
        Me.KryptonGroup20.Panel.Controls.Add(Me.uu12Start)
        Me.KryptonGroup20.Size = New System.Drawing.Size(160, 118)
        Me.KryptonGroup20.TabIndex = 167
        '
        'uu12img1
        '
        Me.uu12img1.BackColor = System.Drawing.Color.White
        Me.uu12img1.Location = New System.Drawing.Point(7, 34)
        Me.uu12img1.Name = "uu12img1"
        Me.uu12img1.Size = New System.Drawing.Size(72, 72)
        Me.uu12img1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu12img1.TabIndex = 154
        Me.uu12img1.TabStop = False
        '
        'uu12img2
        '
        Me.uu12img2.BackColor = System.Drawing.Color.White
        Me.uu12img2.Location = New System.Drawing.Point(79, 34)
        Me.uu12img2.Name = "uu12img2"
        Me.uu12img2.Size = New System.Drawing.Size(72, 72)
        Me.uu12img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu12img2.TabIndex = 152
        Me.uu12img2.TabStop = False
        '
        'uu12Start
        '
        Me.uu12Start.Dock = System.Windows.Forms.DockStyle.Top
        Me.uu12Start.Location = New System.Drawing.Point(0, 0)
        Me.uu12Start.Name = "uu12Start"
        Me.uu12Start.Size = New System.Drawing.Size(158, 25)
        Me.uu12Start.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.uu12Start.TabIndex = 27
        Me.uu12Start.TabStop = False
        Me.uu12Start.Values.Text = "-"
        '
        'KryptonGroup19
        '
        Me.KryptonGroup19.Location = New System.Drawing.Point(12, 287)
        Me.KryptonGroup19.Name = "KryptonGroup19"
        '
        'KryptonGroup19.Panel
        '
        Me.KryptonGroup19.Panel.Controls.Add(Me.uu11img1)
        Me.KryptonGroup19.Panel.Controls.Add(Me.uu11img2)
        Me.KryptonGroup19.Panel.Controls.Add(Me.uu11Start)
        Me.KryptonGroup19.Size = New System.Drawing.Size(160, 118)
        Me.KryptonGroup19.TabIndex = 166
        '
        'uu11img1
        '
        Me.uu11img1.BackColor = System.Drawing.Color.White
        Me.uu11img1.Location = New System.Drawing.Point(7, 34)
        Me.uu11img1.Name = "uu11img1"
        Me.uu11img1.Size = New System.Drawing.Size(72, 72)
        Me.uu11img1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu11img1.TabIndex = 154
        Me.uu11img1.TabStop = False
        '
        'uu11img2
        '
        Me.uu11img2.BackColor = System.Drawing.Color.White
        Me.uu11img2.Location = New System.Drawing.Point(79, 34)
        Me.uu11img2.Name = "uu11img2"
        Me.uu11img2.Size = New System.Drawing.Size(72, 72)
        Me.uu11img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu11img2.TabIndex = 152
        Me.uu11img2.TabStop = False
        '
        'uu11Start
        '
        Me.uu11Start.Dock = System.Windows.Forms.DockStyle.Top
        Me.uu11Start.Location = New System.Drawing.Point(0, 0)
        Me.uu11Start.Name = "uu11Start"
        Me.uu11Start.Size = New System.Drawing.Size(158, 25)
        Me.uu11Start.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.uu11Start.TabIndex = 27
        Me.uu11Start.TabStop = False
        Me.uu11Start.Values.Text = "-"
        '
        'KryptonGroup18
        '
        Me.KryptonGroup18.Location = New System.Drawing.Point(684, 163)
        Me.KryptonGroup18.Name = "KryptonGroup18"
        '
        'KryptonGroup18.Panel
        '
        Me.KryptonGroup18.Panel.Controls.Add(Me.uu10img1)
        Me.KryptonGroup18.Panel.Controls.Add(Me.uu10img2)
        Me.KryptonGroup18.Panel.Controls.Add(Me.uu10Start)
        Me.KryptonGroup18.Size = New System.Drawing.Size(160, 118)
        Me.KryptonGroup18.TabIndex = 165
        '
        'uu10img1
        '
        Me.uu10img1.BackColor = System.Drawing.Color.White
        Me.uu10img1.Location = New System.Drawing.Point(7, 34)
        Me.uu10img1.Name = "uu10img1"
        Me.uu10img1.Size = New System.Drawing.Size(72, 72)
        Me.uu10img1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu10img1.TabIndex = 154
        Me.uu10img1.TabStop = False
        '
        'uu10img2
        '
        Me.uu10img2.BackColor = System.Drawing.Color.White
        Me.uu10img2.Location = New System.Drawing.Point(79, 34)
        Me.uu10img2.Name = "uu10img2"
        Me.uu10img2.Size = New System.Drawing.Size(72, 72)
        Me.uu10img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu10img2.TabIndex = 152
        Me.uu10img2.TabStop = False
        '
        'uu10Start
        '
        Me.uu10Start.Dock = System.Windows.Forms.DockStyle.Top
        Me.uu10Start.Location = New System.Drawing.Point(0, 0)
        Me.uu10Start.Name = "uu10Start"
        Me.uu10Start.Size = New System.Drawing.Size(158, 25)
        Me.uu10Start.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.uu10Start.TabIndex = 27
        Me.uu10Start.TabStop = False
        Me.uu10Start.Values.Text = "-"
        '
        'KryptonGroup16
        '
        Me.KryptonGroup16.Location = New System.Drawing.Point(516, 163)
        Me.KryptonGroup16.Name = "KryptonGroup16"
        '
        'KryptonGroup16.Panel
        '
        Me.KryptonGroup16.Panel.Controls.Add(Me.uu09img1)
        Me.KryptonGroup16.Panel.Controls.Add(Me.uu09img2)
        Me.KryptonGroup16.Panel.Controls.Add(Me.uu09Start)
        Me.KryptonGroup16.Size = New System.Drawing.Size(160, 118)
        Me.KryptonGroup16.TabIndex = 164
        '
        'uu09img1
        '
        Me.uu09img1.BackColor = System.Drawing.Color.White
        Me.uu09img1.Location = New System.Drawing.Point(7, 34)
        Me.uu09img1.Name = "uu09img1"
        Me.uu09img1.Size = New System.Drawing.Size(72, 72)
        Me.uu09img1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu09img1.TabIndex = 154
        Me.uu09img1.TabStop = False
        '
        'uu09img2
        '
        Me.uu09img2.BackColor = System.Drawing.Color.White
        Me.uu09img2.Location = New System.Drawing.Point(79, 34)
        Me.uu09img2.Name = "uu09img2"
        Me.uu09img2.Size = New System.Drawing.Size(72, 72)
        Me.uu09img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu09img2.TabIndex = 152
        Me.uu09img2.TabStop = False
        '
        'uu09Start
        '
        Me.uu09Start.Dock = System.Windows.Forms.DockStyle.Top
        Me.uu09Start.Location = New System.Drawing.Point(0, 0)
        Me.uu09Start.Name = "uu09Start"
        Me.uu09Start.Size = New System.Drawing.Size(158, 25)
        Me.uu09Start.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.uu09Start.TabIndex = 27
        Me.uu09Start.TabStop = False
        Me.uu09Start.Values.Text = "-"
        '
        'KryptonGroup14
        '
        Me.KryptonGroup14.Location = New System.Drawing.Point(348, 163)
        Me.KryptonGroup14.Name = "KryptonGroup14"
        '
        'KryptonGroup14.Panel
        '
        Me.KryptonGroup14.Panel.Controls.Add(Me.uu08img1)
        Me.KryptonGroup14.Panel.Controls.Add(Me.uu08img2)
        Me.KryptonGroup14.Panel.Controls.Add(Me.uu08Start)
        Me.KryptonGroup14.Size = New System.Drawing.Size(160, 118)
        Me.KryptonGroup14.TabIndex = 163
        '
        'uu08img1
        '
        Me.uu08img1.BackColor = System.Drawing.Color.White
        Me.uu08img1.Location = New System.Drawing.Point(7, 34)
        Me.uu08img1.Name = "uu08img1"
        Me.uu08img1.Size = New System.Drawing.Size(72, 72)
        Me.uu08img1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu08img1.TabIndex = 154
        Me.uu08img1.TabStop = False
        '
        'uu08img2
        '
        Me.uu08img2.BackColor = System.Drawing.Color.White
        Me.uu08img2.Location = New System.Drawing.Point(79, 34)
        Me.uu08img2.Name = "uu08img2"
        Me.uu08img2.Size = New System.Drawing.Size(72, 72)
        Me.uu08img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu08img2.TabIndex = 152
        Me.uu08img2.TabStop = False
        '
        'uu08Start
        '
        Me.uu08Start.Dock = System.Windows.Forms.DockStyle.Top
        Me.uu08Start.Location = New System.Drawing.Point(0, 0)
        Me.uu08Start.Name = "uu08Start"
        Me.uu08Start.Size = New System.Drawing.Size(158, 25)
        Me.uu08Start.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.uu08Start.TabIndex = 27
        Me.uu08Start.TabStop = False
        Me.uu08Start.Values.Text = "-"
        '
        'KryptonGroup13
        '
        Me.KryptonGroup13.Location = New System.Drawing.Point(180, 163)
        Me.KryptonGroup13.Name = "KryptonGroup13"
        '
        'KryptonGroup13.Panel
        '
        Me.KryptonGroup13.Panel.Controls.Add(Me.uu07img1)
        Me.KryptonGroup13.Panel.Controls.Add(Me.uu07img2)
        Me.KryptonGroup13.Panel.Controls.Add(Me.uu07Start)
        Me.KryptonGroup13.Size = New System.Drawing.Size(160, 118)
        Me.KryptonGroup13.TabIndex = 162
        '
        'uu07img1
        '
        Me.uu07img1.BackColor = System.Drawing.Color.White
        Me.uu07img1.Location = New System.Drawing.Point(7, 34)
        Me.uu07img1.Name = "uu07img1"
        Me.uu07img1.Size = New System.Drawing.Size(72, 72)
        Me.uu07img1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu07img1.TabIndex = 154
        Me.uu07img1.TabStop = False
        '
        'uu07img2
        '
        Me.uu07img2.BackColor = System.Drawing.Color.White
        Me.uu07img2.Location = New System.Drawing.Point(79, 34)
        Me.uu07img2.Name = "uu07img2"
        Me.uu07img2.Size = New System.Drawing.Size(72, 72)
        Me.uu07img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu07img2.TabIndex = 152
        Me.uu07img2.TabStop = False
        '
        'uu07Start
        '
        Me.uu07Start.Dock = System.Windows.Forms.DockStyle.Top
        Me.uu07Start.Location = New System.Drawing.Point(0, 0)
        Me.uu07Start.Name = "uu07Start"
        Me.uu07Start.Size = New System.Drawing.Size(158, 25)
        Me.uu07Start.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.uu07Start.TabIndex = 27
        Me.uu07Start.TabStop = False
        Me.uu07Start.Values.Text = "-"
        '
        'KryptonGroup8
        '
        Me.KryptonGroup8.Location = New System.Drawing.Point(12, 163)
        Me.KryptonGroup8.Name = "KryptonGroup8"
        '
        'KryptonGroup8.Panel
        '
        Me.KryptonGroup8.Panel.Controls.Add(Me.uu06img1)
        Me.KryptonGroup8.Panel.Controls.Add(Me.uu06img2)
        Me.KryptonGroup8.Panel.Controls.Add(Me.uu06Start)
        Me.KryptonGroup8.Size = New System.Drawing.Size(160, 118)
        Me.KryptonGroup8.TabIndex = 161
        '
        'uu06img1
        '
        Me.uu06img1.BackColor = System.Drawing.Color.White
        Me.uu06img1.Location = New System.Drawing.Point(7, 34)
        Me.uu06img1.Name = "uu06img1"
        Me.uu06img1.Size = New System.Drawing.Size(72, 72)
        Me.uu06img1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu06img1.TabIndex = 154
        Me.uu06img1.TabStop = False
        '
        'uu06img2
        '
        Me.uu06img2.BackColor = System.Drawing.Color.White
        Me.uu06img2.Location = New System.Drawing.Point(79, 34)
        Me.uu06img2.Name = "uu06img2"
        Me.uu06img2.Size = New System.Drawing.Size(72, 72)
        Me.uu06img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu06img2.TabIndex = 152
        Me.uu06img2.TabStop = False
        '
        'uu06Start
        '
        Me.uu06Start.Dock = System.Windows.Forms.DockStyle.Top
        Me.uu06Start.Location = New System.Drawing.Point(0, 0)
        Me.uu06Start.Name = "uu06Start"
        Me.uu06Start.Size = New System.Drawing.Size(158, 25)
        Me.uu06Start.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.uu06Start.TabIndex = 27
        Me.uu06Start.TabStop = False
        Me.uu06Start.Values.Text = "-"
        '
        'KryptonGroup11
        '
        Me.KryptonGroup11.Location = New System.Drawing.Point(516, 37)
        Me.KryptonGroup11.Name = "KryptonGroup11"
        '
        'KryptonGroup11.Panel
        '
        Me.KryptonGroup11.Panel.Controls.Add(Me.uu04img1)
        Me.KryptonGroup11.Panel.Controls.Add(Me.uu04img2)
        Me.KryptonGroup11.Panel.Controls.Add(Me.uu04Start)
        Me.KryptonGroup11.Size = New System.Drawing.Size(160, 118)
        Me.KryptonGroup11.TabIndex = 159
        '
        'uu04img1
        '
        Me.uu04img1.BackColor = System.Drawing.Color.White
        Me.uu04img1.Location = New System.Drawing.Point(7, 34)
        Me.uu04img1.Name = "uu04img1"
        Me.uu04img1.Size = New System.Drawing.Size(72, 72)
        Me.uu04img1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu04img1.TabIndex = 154
        Me.uu04img1.TabStop = False
        '
        'uu04img2
        '
        Me.uu04img2.BackColor = System.Drawing.Color.White
        Me.uu04img2.Location = New System.Drawing.Point(79, 34)
        Me.uu04img2.Name = "uu04img2"
        Me.uu04img2.Size = New System.Drawing.Size(72, 72)
        Me.uu04img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu04img2.TabIndex = 152
        Me.uu04img2.TabStop = False
        '
        'uu04Start
        '
        Me.uu04Start.Dock = System.Windows.Forms.DockStyle.Top
        Me.uu04Start.Location = New System.Drawing.Point(0, 0)
        Me.uu04Start.Name = "uu04Start"
        Me.uu04Start.Size = New System.Drawing.Size(158, 25)
        Me.uu04Start.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.uu04Start.TabIndex = 27
        Me.uu04Start.TabStop = False
        Me.uu04Start.Values.Text = "-"
        '
        'KryptonGroup10
        '
        Me.KryptonGroup10.Location = New System.Drawing.Point(348, 37)
        Me.KryptonGroup10.Name = "KryptonGroup10"
        '
        'KryptonGroup10.Panel
        '
        Me.KryptonGroup10.Panel.Controls.Add(Me.uu03img1)
        Me.KryptonGroup10.Panel.Controls.Add(Me.uu03img2)
        Me.KryptonGroup10.Panel.Controls.Add(Me.uu03Start)
        Me.KryptonGroup10.Size = New System.Drawing.Size(160, 118)
        Me.KryptonGroup10.TabIndex = 158
        '
        'uu03img1
        '
        Me.uu03img1.BackColor = System.Drawing.Color.White
        Me.uu03img1.Location = New System.Drawing.Point(7, 34)
        Me.uu03img1.Name = "uu03img1"
        Me.uu03img1.Size = New System.Drawing.Size(72, 72)
        Me.uu03img1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu03img1.TabIndex = 154
        Me.uu03img1.TabStop = False
        '
        'uu03img2
        '
        Me.uu03img2.BackColor = System.Drawing.Color.White
        Me.uu03img2.Location = New System.Drawing.Point(79, 34)
        Me.uu03img2.Name = "uu03img2"
        Me.uu03img2.Size = New System.Drawing.Size(72, 72)
        Me.uu03img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu03img2.TabIndex = 152
        Me.uu03img2.TabStop = False
        '
        'uu03Start
        '
        Me.uu03Start.Dock = System.Windows.Forms.DockStyle.Top
        Me.uu03Start.Location = New System.Drawing.Point(0, 0)
        Me.uu03Start.Name = "uu03Start"
        Me.uu03Start.Size = New System.Drawing.Size(158, 25)
        Me.uu03Start.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.uu03Start.TabIndex = 27
        Me.uu03Start.TabStop = False
        Me.uu03Start.Values.Text = "-"
        '
        'KryptonGroup9
        '
        Me.KryptonGroup9.Location = New System.Drawing.Point(180, 37)
        Me.KryptonGroup9.Name = "KryptonGroup9"
        '
        'KryptonGroup9.Panel
        '
        Me.KryptonGroup9.Panel.Controls.Add(Me.uu02img1)
        Me.KryptonGroup9.Panel.Controls.Add(Me.uu02img2)
        Me.KryptonGroup9.Panel.Controls.Add(Me.uu02Start)
        Me.KryptonGroup9.Size = New System.Drawing.Size(160, 118)
        Me.KryptonGroup9.TabIndex = 157
        '
        'uu02img1
        '
        Me.uu02img1.BackColor = System.Drawing.Color.White
        Me.uu02img1.Location = New System.Drawing.Point(7, 34)
        Me.uu02img1.Name = "uu02img1"
        Me.uu02img1.Size = New System.Drawing.Size(72, 72)
        Me.uu02img1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu02img1.TabIndex = 154
        Me.uu02img1.TabStop = False
        '
        'uu02img2
        '
        Me.uu02img2.BackColor = System.Drawing.Color.White
        Me.uu02img2.Location = New System.Drawing.Point(79, 34)
        Me.uu02img2.Name = "uu02img2"
        Me.uu02img2.Size = New System.Drawing.Size(72, 72)
        Me.uu02img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu02img2.TabIndex = 152
        Me.uu02img2.TabStop = False
        '
        'uu02Start
        '
        Me.uu02Start.Dock = System.Windows.Forms.DockStyle.Top
        Me.uu02Start.Location = New System.Drawing.Point(0, 0)
        Me.uu02Start.Name = "uu02Start"
        Me.uu02Start.Size = New System.Drawing.Size(158, 25)
        Me.uu02Start.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.uu02Start.TabIndex = 27
        Me.uu02Start.TabStop = False
        Me.uu02Start.Values.Text = "-"
        '
        'KryptonGroup7
        '
        Me.KryptonGroup7.Location = New System.Drawing.Point(12, 37)
        Me.KryptonGroup7.Name = "KryptonGroup7"
        '
        'KryptonGroup7.Panel
        '
        Me.KryptonGroup7.Panel.Controls.Add(Me.uu01img1)
        Me.KryptonGroup7.Panel.Controls.Add(Me.uu01img2)
        Me.KryptonGroup7.Panel.Controls.Add(Me.uu01Start)
        Me.KryptonGroup7.Size = New System.Drawing.Size(160, 118)
        Me.KryptonGroup7.TabIndex = 6
        '
        'uu01img1
        '
        Me.uu01img1.BackColor = System.Drawing.Color.White
        Me.uu01img1.Location = New System.Drawing.Point(7, 34)
        Me.uu01img1.Name = "uu01img1"
        Me.uu01img1.Size = New System.Drawing.Size(72, 72)
        Me.uu01img1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu01img1.TabIndex = 154
        Me.uu01img1.TabStop = False
        '
        'uu01img2
        '
        Me.uu01img2.BackColor = System.Drawing.Color.White
        Me.uu01img2.Location = New System.Drawing.Point(79, 34)
        Me.uu01img2.Name = "uu01img2"
        Me.uu01img2.Size = New System.Drawing.Size(72, 72)
        Me.uu01img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.uu01img2.TabIndex = 152
        Me.uu01img2.TabStop = False
        '
        'uu01Start
        '
        Me.uu01Start.Dock = System.Windows.Forms.DockStyle.Top
        Me.uu01Start.Location = New System.Drawing.Point(0, 0)
        Me.uu01Start.Name = "uu01Start"
        Me.uu01Start.Size = New System.Drawing.Size(158, 25)
        Me.uu01Start.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.uu01Start.TabIndex = 27
        Me.uu01Start.TabStop = False
        Me.uu01Start.Values.Text = "-"
        '
        'KryptonHeader7
        '
        Me.KryptonHeader7.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader7.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader7.Name = "KryptonHeader7"
        Me.KryptonHeader7.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader7.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader7.TabIndex = 0
        Me.KryptonHeader7.Values.Description = ""
        Me.KryptonHeader7.Values.Heading = "Uložené úlohy"
        Me.KryptonHeader7.Values.Image = Nothing
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.bgSlot1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage2.Text = "Plánování úloh"
        '
        'bgSlot1
        '
        Me.bgSlot1.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.tempTrans1, Me.hbtnSlot1})
        Me.bgSlot1.HeaderPositionSecondary = ComponentFactory.Krypton.Toolkit.VisualOrientation.Top
        Me.bgSlot1.HeaderVisibleSecondary = False
        Me.bgSlot1.Location = New System.Drawing.Point(11, 11)
        Me.bgSlot1.Margin = New System.Windows.Forms.Padding(0, 1, 0, 3)
        Me.bgSlot1.Name = "bgSlot1"
        '
        'bgSlot1.Panel
        '
        Me.bgSlot1.Panel.Controls.Add(Me.panHudba)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonLabel37)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonLabel32)
        Me.bgSlot1.Panel.Controls.Add(Me.chbtnSpořič)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonButton7)
        Me.bgSlot1.Panel.Controls.Add(Me.chbtnOdhlásit)
        Me.bgSlot1.Panel.Controls.Add(Me.cbUloženéÚlohy)
        Me.bgSlot1.Panel.Controls.Add(Me.chbtnVypnout)
        Me.bgSlot1.Panel.Controls.Add(Me.chbtnHudba)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonLabel39)
        Me.bgSlot1.Panel.Controls.Add(Me.chbtnUspat)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonButton5)
        Me.bgSlot1.Panel.Controls.Add(Me.chbtnSpustit)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonTextBox1)
        Me.bgSlot1.Panel.Controls.Add(Me.chbtnHibernovat)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonBorderEdge9)
        Me.bgSlot1.Panel.Controls.Add(Me.chbtnRestarovat)
        Me.bgSlot1.Panel.Controls.Add(Me.ProgressBar1)
        Me.bgSlot1.Panel.Controls.Add(Me.chbtnProbudit)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonLabel30)
        Me.bgSlot1.Panel.Controls.Add(Me.chbtnMonitorZ)
        Me.bgSlot1.Panel.Controls.Add(Me.btnStop)
        Me.bgSlot1.Panel.Controls.Add(Me.chbtnZpráva)
        Me.bgSlot1.Panel.Controls.Add(Me.chbObnovitOkno)
        Me.bgSlot1.Panel.Controls.Add(Me.chbtnMonitorV)
        Me.bgSlot1.Panel.Controls.Add(Me.btnStart)
        Me.bgSlot1.Panel.Controls.Add(Me.chbtnInternet)
        Me.bgSlot1.Panel.Controls.Add(Me.lblErrorLog)
        Me.bgSlot1.Panel.Controls.Add(Me.chbtnDownload)
        Me.bgSlot1.Panel.Controls.Add(Me.RichTextBox1)
        Me.bgSlot1.Panel.Controls.Add(Me.chbtnUpload)
        Me.bgSlot1.Panel.Controls.Add(Me.beRAM)
        Me.bgSlot1.Panel.Controls.Add(Me.lblRamS)
        Me.bgSlot1.Panel.Controls.Add(Me.lblRamP)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonLabel28)
        Me.bgSlot1.Panel.Controls.Add(Me.tbRamSec)
        Me.bgSlot1.Panel.Controls.Add(Me.tbRamProc)
        Me.bgSlot1.Panel.Controls.Add(Me.lblRamDefault)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonLabel33)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonLabel34)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonLabel35)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonLabel36)
        Me.bgSlot1.Panel.Controls.Add(Me.pbRAM)
        Me.bgSlot1.Panel.Controls.Add(Me.rbRAM)
        Me.bgSlot1.Panel.Controls.Add(Me.beCPU)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonLabel29)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonLabel27)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonButton3)
        Me.bgSlot1.Panel.Controls.Add(Me.lblCpuS)
        Me.bgSlot1.Panel.Controls.Add(Me.lblCpuP)
        Me.bgSlot1.Panel.Controls.Add(Me.tbCpuSec)
        Me.bgSlot1.Panel.Controls.Add(Me.tbCpuProc)
        Me.bgSlot1.Panel.Controls.Add(Me.lblCpuDefault)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonLabel20)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonLabel21)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonLabel22)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonLabel23)
        Me.bgSlot1.Panel.Controls.Add(Me.rbCPU)
        Me.bgSlot1.Panel.Controls.Add(Me.btnSave2)
        Me.bgSlot1.Panel.Controls.Add(Me.btnOpen1)
        Me.bgSlot1.Panel.Controls.Add(Me.lblUpř3)
        Me.bgSlot1.Panel.Controls.Add(Me.lblUpř2)
        Me.bgSlot1.Panel.Controls.Add(Me.lblUpř1)
        Me.bgSlot1.Panel.Controls.Add(Me.tbUpř3)
        Me.bgSlot1.Panel.Controls.Add(Me.tbUpř2)
        Me.bgSlot1.Panel.Controls.Add(Me.tbUpř1)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonLabel24)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonLabel25)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonLabel26)
        Me.bgSlot1.Panel.Controls.Add(Me.tbDatumČas)
        Me.bgSlot1.Panel.Controls.Add(Me.tbCdSec)
        Me.bgSlot1.Panel.Controls.Add(Me.tbCdMin)
        Me.bgSlot1.Panel.Controls.Add(Me.tbCdHour)
        Me.bgSlot1.Panel.Controls.Add(Me.tbDatumDatum)
        Me.bgSlot1.Panel.Controls.Add(Me.tbČasČas)
        Me.bgSlot1.Panel.Controls.Add(Me.rbCountDown)
        Me.bgSlot1.Panel.Controls.Add(Me.rbDateAndTime)
        Me.bgSlot1.Panel.Controls.Add(Me.rbTime)
        Me.bgSlot1.Panel.Controls.Add(Me.lblPopisAkce)
        Me.bgSlot1.Panel.Controls.Add(Me.pbCPU)
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonPanel1)
        Me.bgSlot1.Size = New System.Drawing.Size(858, 416)
        Me.bgSlot1.StateCommon.HeaderPrimary.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.bgSlot1.StateCommon.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.bgSlot1.TabIndex = 1
        Me.bgSlot1.ValuesPrimary.Heading = "Plánování úlohy"
        Me.bgSlot1.ValuesPrimary.Image = Nothing
        Me.bgSlot1.ValuesSecondary.Heading = "Vyberte akci, kterou chcete provést"
        '
        'tempTrans1
        '
        Me.tempTrans1.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.tempTrans1.Image = CType(resources.GetObject("tempTrans1.Image"), System.Drawing.Image)
        Me.tempTrans1.UniqueName = "8555BCC6878C418B44B33C4AB1AEC896"
        '
        'hbtnSlot1
        '
        Me.hbtnSlot1.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.FormClose
        Me.hbtnSlot1.UniqueName = "896D7C2671D34ABCAE93091E44AF04D8"
        Me.hbtnSlot1.Visible = False
        '
        'panHudba
        '
        Me.panHudba.Controls.Add(Me.lblPlayerTime)
        Me.panHudba.Controls.Add(Me.ProgressBarControl1)
        Me.panHudba.Controls.Add(Me.lblPlayerName)
        Me.panHudba.Controls.Add(Me.KryptonButton11)
        Me.panHudba.Controls.Add(Me.KryptonButton10)
        Me.panHudba.Controls.Add(Me.KryptonCheckButton1)
        Me.panHudba.Controls.Add(Me.KryptonButton9)
        Me.panHudba.Controls.Add(Me.KryptonLabel40)
        Me.panHudba.Location = New System.Drawing.Point(568, 275)
        Me.panHudba.Name = "panHudba"
        Me.panHudba.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.panHudba.Size = New System.Drawing.Size(275, 105)
        Me.panHudba.TabIndex = 179
        Me.panHudba.Visible = False
        '
        'lblPlayerTime
        '
        Me.lblPlayerTime.Location = New System.Drawing.Point(115, 57)
        Me.lblPlayerTime.Name = "lblPlayerTime"
        Me.lblPlayerTime.Size = New System.Drawing.Size(61, 20)
        Me.lblPlayerTime.TabIndex = 158
        Me.lblPlayerTime.Values.Text = "0:00/0:00"
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.EditValue = "0"
        Me.ProgressBarControl1.Location = New System.Drawing.Point(7, 83)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ProgressBarControl1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBarControl1.Size = New System.Drawing.Size(265, 18)
        Me.ProgressBarControl1.TabIndex = 157
        '
        'lblPlayerName
        '
        Me.lblPlayerName.Location = New System.Drawing.Point(115, 37)
        Me.lblPlayerName.Name = "lblPlayerName"
        Me.lblPlayerName.Size = New System.Drawing.Size(66, 20)
        Me.lblPlayerName.TabIndex = 156
        Me.lblPlayerName.Values.Text = "Upřesnění"
        '
        'KryptonButton11
        '
        Me.KryptonButton11.Location = New System.Drawing.Point(7, 29)
        Me.KryptonButton11.Name = "KryptonButton11"
        Me.KryptonButton11.Size = New System.Drawing.Size(48, 48)
        Me.KryptonButton11.TabIndex = 155
        Me.KryptonButton11.TabStop = False
        Me.KryptonButton11.Values.Image = CType(resources.GetObject("KryptonButton11.Values.Image"), System.Drawing.Image)
        Me.KryptonButton11.Values.Text = ""
        Me.KryptonButton11.Visible = False
        '
        'KryptonButton10
        '
        Me.KryptonButton10.Location = New System.Drawing.Point(61, 29)
        Me.KryptonButton10.Name = "KryptonButton10"
        Me.KryptonButton10.Size = New System.Drawing.Size(48, 48)
        Me.KryptonButton10.TabIndex = 154
        Me.KryptonButton10.TabStop = False
        Me.KryptonButton10.Values.Image = CType(resources.GetObject("KryptonButton10.Values.Image"), System.Drawing.Image)
        Me.KryptonButton10.Values.Text = ""
        '
        'KryptonCheckButton1
        '
        Me.KryptonCheckButton1.Checked = True
        Me.KryptonCheckButton1.Location = New System.Drawing.Point(7, 29)
        Me.KryptonCheckButton1.Name = "KryptonCheckButton1"
        Me.KryptonCheckButton1.Size = New System.Drawing.Size(48, 48)
        Me.KryptonCheckButton1.TabIndex = 153
        Me.KryptonCheckButton1.Values.ImageStates.ImageCheckedNormal = CType(resources.GetObject("KryptonCheckButton1.Values.ImageStates.ImageCheckedNormal"), System.Drawing.Image)
        Me.KryptonCheckButton1.Values.ImageStates.ImageCheckedPressed = CType(resources.GetObject("KryptonCheckButton1.Values.ImageStates.ImageCheckedPressed"), System.Drawing.Image)
        Me.KryptonCheckButton1.Values.ImageStates.ImageCheckedTracking = CType(resources.GetObject("KryptonCheckButton1.Values.ImageStates.ImageCheckedTracking"), System.Drawing.Image)
        Me.KryptonCheckButton1.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonCheckButton1.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonCheckButton1.Values.ImageStates.ImagePressed = CType(resources.GetObject("KryptonCheckButton1.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.KryptonCheckButton1.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonCheckButton1.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.KryptonCheckButton1.Values.Text = ""
        '
        'KryptonButton9
        '
        Me.KryptonButton9.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton9.Location = New System.Drawing.Point(182, 6)
        Me.KryptonButton9.Name = "KryptonButton9"
        Me.KryptonButton9.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton9.TabIndex = 152
        Me.KryptonButton9.TabStop = False
        Me.KryptonButton9.Values.Text = "Ukončit"
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel40.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(108, 20)
        Me.KryptonLabel40.TabIndex = 151
        Me.KryptonLabel40.Values.Text = "Přehrávač hudby"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Location = New System.Drawing.Point(568, 244)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(39, 20)
        Me.KryptonLabel37.TabIndex = 175
        Me.KryptonLabel37.Values.Text = "Nová"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.Location = New System.Drawing.Point(568, 219)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(44, 20)
        Me.KryptonLabel32.TabIndex = 174
        Me.KryptonLabel32.Values.Text = "Načíst"
        '
        'chbtnSpořič
        '
        Me.chbtnSpořič.Location = New System.Drawing.Point(736, 11)
        Me.chbtnSpořič.Name = "chbtnSpořič"
        Me.chbtnSpořič.Size = New System.Drawing.Size(56, 75)
        Me.chbtnSpořič.StateCheckedNormal.Back.Color1 = System.Drawing.Color.White
        Me.chbtnSpořič.StateCheckedNormal.Back.Color2 = System.Drawing.Color.White
        Me.chbtnSpořič.StateCheckedPressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnSpořič.StateCheckedPressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnSpořič.StateCheckedTracking.Back.Color1 = System.Drawing.Color.White
        Me.chbtnSpořič.StateCheckedTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnSpořič.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnSpořič.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnSpořič.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.chbtnSpořič.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.chbtnSpořič.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbtnSpořič.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.chbtnSpořič.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnSpořič.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnSpořič.StatePressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnSpořič.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnSpořič.StateTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnSpořič.TabIndex = 170
        Me.chbtnSpořič.TabStop = False
        Me.chbtnSpořič.Values.Image = CType(resources.GetObject("chbtnSpořič.Values.Image"), System.Drawing.Image)
        Me.chbtnSpořič.Values.Text = "Spořič"
        '
        'KryptonButton7
        '
        Me.KryptonButton7.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton7.Location = New System.Drawing.Point(793, 219)
        Me.KryptonButton7.Name = "KryptonButton7"
        Me.KryptonButton7.Size = New System.Drawing.Size(50, 25)
        Me.KryptonButton7.TabIndex = 166
        Me.KryptonButton7.TabStop = False
        Me.KryptonButton7.Values.Text = "Smazat"
        '
        'chbtnOdhlásit
        '
        Me.chbtnOdhlásit.Location = New System.Drawing.Point(232, 11)
        Me.chbtnOdhlásit.Name = "chbtnOdhlásit"
        Me.chbtnOdhlásit.Size = New System.Drawing.Size(56, 75)
        Me.chbtnOdhlásit.StateCheckedNormal.Back.Color1 = System.Drawing.Color.White
        Me.chbtnOdhlásit.StateCheckedNormal.Back.Color2 = System.Drawing.Color.White
        Me.chbtnOdhlásit.StateCheckedPressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnOdhlásit.StateCheckedPressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnOdhlásit.StateCheckedTracking.Back.Color1 = System.Drawing.Color.White
        Me.chbtnOdhlásit.StateCheckedTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnOdhlásit.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnOdhlásit.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnOdhlásit.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.chbtnOdhlásit.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.chbtnOdhlásit.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    End Sub

End Class
