Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'chbtnOdhlásit
        '
        Me.chbtnOdhlásit.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.chbtnOdhlásit.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnOdhlásit.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnOdhlásit.StatePressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnOdhlásit.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnOdhlásit.StateTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnOdhlásit.TabIndex = 6
        Me.chbtnOdhlásit.TabStop = False
        Me.chbtnOdhlásit.Values.Image = CType(resources.GetObject("chbtnOdhlásit.Values.Image"), System.Drawing.Image)
        Me.chbtnOdhlásit.Values.Text = "Odhlásit"
        '
        'cbUloženéÚlohy
        '
        Me.cbUloženéÚlohy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbUloženéÚlohy.DropDownWidth = 195
        Me.cbUloženéÚlohy.Location = New System.Drawing.Point(618, 221)
        Me.cbUloženéÚlohy.Name = "cbUloženéÚlohy"
        Me.cbUloženéÚlohy.Size = New System.Drawing.Size(168, 21)
        Me.cbUloženéÚlohy.Sorted = True
        Me.cbUloženéÚlohy.TabIndex = 165
        Me.cbUloženéÚlohy.TabStop = False
        '
        'chbtnVypnout
        '
        Me.chbtnVypnout.Location = New System.Drawing.Point(8, 11)
        Me.chbtnVypnout.Name = "chbtnVypnout"
        Me.chbtnVypnout.Size = New System.Drawing.Size(56, 75)
        Me.chbtnVypnout.StateCheckedNormal.Back.Color1 = System.Drawing.Color.White
        Me.chbtnVypnout.StateCheckedNormal.Back.Color2 = System.Drawing.Color.White
        Me.chbtnVypnout.StateCheckedPressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnVypnout.StateCheckedPressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnVypnout.StateCheckedTracking.Back.Color1 = System.Drawing.Color.White
        Me.chbtnVypnout.StateCheckedTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnVypnout.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnVypnout.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnVypnout.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.chbtnVypnout.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.chbtnVypnout.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbtnVypnout.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.chbtnVypnout.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnVypnout.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnVypnout.StatePressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnVypnout.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnVypnout.StateTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnVypnout.TabIndex = 2
        Me.chbtnVypnout.TabStop = False
        Me.chbtnVypnout.Values.Image = CType(resources.GetObject("chbtnVypnout.Values.Image"), System.Drawing.Image)
        Me.chbtnVypnout.Values.Text = "Vypnout"
        '
        'chbtnHudba
        '
        Me.chbtnHudba.Location = New System.Drawing.Point(288, 11)
        Me.chbtnHudba.Name = "chbtnHudba"
        Me.chbtnHudba.Size = New System.Drawing.Size(56, 75)
        Me.chbtnHudba.StateCheckedNormal.Back.Color1 = System.Drawing.Color.White
        Me.chbtnHudba.StateCheckedNormal.Back.Color2 = System.Drawing.Color.White
        Me.chbtnHudba.StateCheckedPressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnHudba.StateCheckedPressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnHudba.StateCheckedTracking.Back.Color1 = System.Drawing.Color.White
        Me.chbtnHudba.StateCheckedTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnHudba.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnHudba.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnHudba.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.chbtnHudba.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.chbtnHudba.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbtnHudba.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.chbtnHudba.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnHudba.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnHudba.StatePressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnHudba.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnHudba.StateTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnHudba.TabIndex = 7
        Me.chbtnHudba.TabStop = False
        Me.chbtnHudba.Values.Image = CType(resources.GetObject("chbtnHudba.Values.Image"), System.Drawing.Image)
        Me.chbtnHudba.Values.Text = "Hudba"
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel39.Location = New System.Drawing.Point(568, 195)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(93, 20)
        Me.KryptonLabel39.TabIndex = 164
        Me.KryptonLabel39.Values.Text = "Uložené úlohy"
        '
        'chbtnUspat
        '
        Me.chbtnUspat.Location = New System.Drawing.Point(64, 11)
        Me.chbtnUspat.Name = "chbtnUspat"
        Me.chbtnUspat.Size = New System.Drawing.Size(56, 75)
        Me.chbtnUspat.StateCheckedNormal.Back.Color1 = System.Drawing.Color.White
        Me.chbtnUspat.StateCheckedNormal.Back.Color2 = System.Drawing.Color.White
        Me.chbtnUspat.StateCheckedNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.chbtnUspat.StateCheckedPressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnUspat.StateCheckedPressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnUspat.StateCheckedTracking.Back.Color1 = System.Drawing.Color.White
        Me.chbtnUspat.StateCheckedTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnUspat.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnUspat.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnUspat.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.chbtnUspat.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.chbtnUspat.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbtnUspat.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.chbtnUspat.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnUspat.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnUspat.StatePressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnUspat.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnUspat.StateTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnUspat.TabIndex = 4
        Me.chbtnUspat.TabStop = False
        Me.chbtnUspat.Values.Image = CType(resources.GetObject("chbtnUspat.Values.Image"), System.Drawing.Image)
        Me.chbtnUspat.Values.Text = "Spánek"
        '
        'KryptonButton5
        '
        Me.KryptonButton5.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton5.Location = New System.Drawing.Point(792, 247)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.Size = New System.Drawing.Size(50, 25)
        Me.KryptonButton5.TabIndex = 163
        Me.KryptonButton5.TabStop = False
        Me.KryptonButton5.Values.Text = "Uložit"
        '
        'chbtnSpustit
        '
        Me.chbtnSpustit.Location = New System.Drawing.Point(344, 11)
        Me.chbtnSpustit.Name = "chbtnSpustit"
        Me.chbtnSpustit.Size = New System.Drawing.Size(56, 75)
        Me.chbtnSpustit.StateCheckedNormal.Back.Color1 = System.Drawing.Color.White
        Me.chbtnSpustit.StateCheckedNormal.Back.Color2 = System.Drawing.Color.White
        Me.chbtnSpustit.StateCheckedPressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnSpustit.StateCheckedPressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnSpustit.StateCheckedTracking.Back.Color1 = System.Drawing.Color.White
        Me.chbtnSpustit.StateCheckedTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnSpustit.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnSpustit.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnSpustit.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.chbtnSpustit.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.chbtnSpustit.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbtnSpustit.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.chbtnSpustit.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnSpustit.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnSpustit.StatePressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnSpustit.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnSpustit.StateTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnSpustit.TabIndex = 8
        Me.chbtnSpustit.TabStop = False
        Me.chbtnSpustit.Values.Image = CType(resources.GetObject("chbtnSpustit.Values.Image"), System.Drawing.Image)
        Me.chbtnSpustit.Values.Text = "Program"
        '
        'KryptonTextBox1
        '
        Me.KryptonTextBox1.Location = New System.Drawing.Point(618, 249)
        Me.KryptonTextBox1.Name = "KryptonTextBox1"
        Me.KryptonTextBox1.Size = New System.Drawing.Size(168, 20)
        Me.KryptonTextBox1.TabIndex = 162
        Me.KryptonTextBox1.TabStop = False
        '
        'chbtnHibernovat
        '
        Me.chbtnHibernovat.Location = New System.Drawing.Point(120, 11)
        Me.chbtnHibernovat.Name = "chbtnHibernovat"
        Me.chbtnHibernovat.Size = New System.Drawing.Size(56, 75)
        Me.chbtnHibernovat.StateCheckedNormal.Back.Color1 = System.Drawing.Color.White
        Me.chbtnHibernovat.StateCheckedNormal.Back.Color2 = System.Drawing.Color.White
        Me.chbtnHibernovat.StateCheckedPressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnHibernovat.StateCheckedPressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnHibernovat.StateCheckedTracking.Back.Color1 = System.Drawing.Color.White
        Me.chbtnHibernovat.StateCheckedTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnHibernovat.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnHibernovat.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnHibernovat.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.chbtnHibernovat.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.chbtnHibernovat.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbtnHibernovat.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.chbtnHibernovat.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnHibernovat.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnHibernovat.StatePressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnHibernovat.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnHibernovat.StateTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnHibernovat.TabIndex = 5
        Me.chbtnHibernovat.TabStop = False
        Me.chbtnHibernovat.Values.Image = CType(resources.GetObject("chbtnHibernovat.Values.Image"), System.Drawing.Image)
        Me.chbtnHibernovat.Values.Text = "Hibernace"
        '
        'KryptonBorderEdge9
        '
        Me.KryptonBorderEdge9.AutoSize = False
        Me.KryptonBorderEdge9.Location = New System.Drawing.Point(561, 116)
        Me.KryptonBorderEdge9.Name = "KryptonBorderEdge9"
        Me.KryptonBorderEdge9.Size = New System.Drawing.Size(1, 257)
        Me.KryptonBorderEdge9.Text = "KryptonBorderEdge9"
        '
        'chbtnRestarovat
        '
        Me.chbtnRestarovat.Location = New System.Drawing.Point(176, 11)
        Me.chbtnRestarovat.Name = "chbtnRestarovat"
        Me.chbtnRestarovat.Size = New System.Drawing.Size(56, 75)
        Me.chbtnRestarovat.StateCheckedNormal.Back.Color1 = System.Drawing.Color.White
        Me.chbtnRestarovat.StateCheckedNormal.Back.Color2 = System.Drawing.Color.White
        Me.chbtnRestarovat.StateCheckedPressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnRestarovat.StateCheckedPressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnRestarovat.StateCheckedTracking.Back.Color1 = System.Drawing.Color.White
        Me.chbtnRestarovat.StateCheckedTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnRestarovat.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnRestarovat.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnRestarovat.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.chbtnRestarovat.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.chbtnRestarovat.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbtnRestarovat.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.chbtnRestarovat.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnRestarovat.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnRestarovat.StatePressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnRestarovat.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnRestarovat.StateTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnRestarovat.TabIndex = 3
        Me.chbtnRestarovat.TabStop = False
        Me.chbtnRestarovat.Values.Image = CType(resources.GetObject("chbtnRestarovat.Values.Image"), System.Drawing.Image)
        Me.chbtnRestarovat.Values.Text = "Restart"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.EditValue = 0
        Me.ProgressBar1.Enabled = False
        Me.ProgressBar1.Location = New System.Drawing.Point(568, 324)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ProgressBar1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBar1.Size = New System.Drawing.Size(272, 18)
        Me.ProgressBar1.TabIndex = 150
        '
        'chbtnProbudit
        '
        Me.chbtnProbudit.Location = New System.Drawing.Point(792, 11)
        Me.chbtnProbudit.Name = "chbtnProbudit"
        Me.chbtnProbudit.Size = New System.Drawing.Size(56, 75)
        Me.chbtnProbudit.StateCheckedNormal.Back.Color1 = System.Drawing.Color.White
        Me.chbtnProbudit.StateCheckedNormal.Back.Color2 = System.Drawing.Color.White
        Me.chbtnProbudit.StateCheckedPressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnProbudit.StateCheckedPressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnProbudit.StateCheckedTracking.Back.Color1 = System.Drawing.Color.White
        Me.chbtnProbudit.StateCheckedTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnProbudit.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnProbudit.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnProbudit.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.chbtnProbudit.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.chbtnProbudit.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbtnProbudit.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.chbtnProbudit.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnProbudit.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnProbudit.StatePressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnProbudit.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnProbudit.StateTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnProbudit.TabIndex = 106
        Me.chbtnProbudit.TabStop = False
        Me.chbtnProbudit.Values.Image = CType(resources.GetObject("chbtnProbudit.Values.Image"), System.Drawing.Image)
        Me.chbtnProbudit.Values.Text = "Probudit"
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel30.Location = New System.Drawing.Point(568, 275)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(97, 20)
        Me.KryptonLabel30.TabIndex = 150
        Me.KryptonLabel30.Values.Text = "Spuštění úlohy"
        '
        'chbtnMonitorZ
        '
        Me.chbtnMonitorZ.Location = New System.Drawing.Point(624, 11)
        Me.chbtnMonitorZ.Name = "chbtnMonitorZ"
        Me.chbtnMonitorZ.Size = New System.Drawing.Size(56, 75)
        Me.chbtnMonitorZ.StateCheckedNormal.Back.Color1 = System.Drawing.Color.White
        Me.chbtnMonitorZ.StateCheckedNormal.Back.Color2 = System.Drawing.Color.White
        Me.chbtnMonitorZ.StateCheckedPressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnMonitorZ.StateCheckedPressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnMonitorZ.StateCheckedTracking.Back.Color1 = System.Drawing.Color.White
        Me.chbtnMonitorZ.StateCheckedTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnMonitorZ.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnMonitorZ.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnMonitorZ.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.chbtnMonitorZ.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.chbtnMonitorZ.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbtnMonitorZ.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.chbtnMonitorZ.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnMonitorZ.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnMonitorZ.StatePressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnMonitorZ.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnMonitorZ.StateTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnMonitorZ.TabIndex = 49
        Me.chbtnMonitorZ.TabStop = False
        Me.chbtnMonitorZ.Values.Image = CType(resources.GetObject("chbtnMonitorZ.Values.Image"), System.Drawing.Image)
        Me.chbtnMonitorZ.Values.Text = "Monitor Z"
        '
        'btnStop
        '
        Me.btnStop.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.btnStop.Enabled = False
        Me.btnStop.Location = New System.Drawing.Point(750, 348)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(90, 25)
        Me.btnStop.TabIndex = 2
        Me.btnStop.TabStop = False
        Me.btnStop.Values.Text = "Zastavit plán"
        '
        'chbtnZpráva
        '
        Me.chbtnZpráva.Location = New System.Drawing.Point(400, 11)
        Me.chbtnZpráva.Name = "chbtnZpráva"
        Me.chbtnZpráva.Size = New System.Drawing.Size(56, 75)
        Me.chbtnZpráva.StateCheckedNormal.Back.Color1 = System.Drawing.Color.White
        Me.chbtnZpráva.StateCheckedNormal.Back.Color2 = System.Drawing.Color.White
        Me.chbtnZpráva.StateCheckedPressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnZpráva.StateCheckedPressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnZpráva.StateCheckedTracking.Back.Color1 = System.Drawing.Color.White
        Me.chbtnZpráva.StateCheckedTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnZpráva.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnZpráva.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnZpráva.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.chbtnZpráva.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.chbtnZpráva.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbtnZpráva.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.chbtnZpráva.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnZpráva.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnZpráva.StatePressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnZpráva.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnZpráva.StateTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnZpráva.TabIndex = 9
        Me.chbtnZpráva.TabStop = False
        Me.chbtnZpráva.Values.Image = CType(resources.GetObject("chbtnZpráva.Values.Image"), System.Drawing.Image)
        Me.chbtnZpráva.Values.Text = "Zpráva"
        '
        'chbObnovitOkno
        '
        Me.chbObnovitOkno.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbObnovitOkno.Location = New System.Drawing.Point(575, 299)
        Me.chbObnovitOkno.Name = "chbObnovitOkno"
        Me.chbObnovitOkno.Size = New System.Drawing.Size(265, 20)
        Me.chbObnovitOkno.TabIndex = 0
        Me.chbObnovitOkno.TabStop = False
        Me.chbObnovitOkno.Text = "Minutu před provedením akce obnovit okno"
        Me.chbObnovitOkno.Values.Text = "Minutu před provedením akce obnovit okno"
        '
        'chbtnMonitorV
        '
        Me.chbtnMonitorV.Location = New System.Drawing.Point(680, 11)
        Me.chbtnMonitorV.Name = "chbtnMonitorV"
        Me.chbtnMonitorV.Size = New System.Drawing.Size(56, 75)
        Me.chbtnMonitorV.StateCheckedNormal.Back.Color1 = System.Drawing.Color.White
        Me.chbtnMonitorV.StateCheckedNormal.Back.Color2 = System.Drawing.Color.White
        Me.chbtnMonitorV.StateCheckedPressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnMonitorV.StateCheckedPressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnMonitorV.StateCheckedTracking.Back.Color1 = System.Drawing.Color.White
        Me.chbtnMonitorV.StateCheckedTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnMonitorV.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnMonitorV.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnMonitorV.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.chbtnMonitorV.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.chbtnMonitorV.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbtnMonitorV.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.chbtnMonitorV.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnMonitorV.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnMonitorV.StatePressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnMonitorV.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnMonitorV.StateTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnMonitorV.TabIndex = 50
        Me.chbtnMonitorV.TabStop = False
        Me.chbtnMonitorV.Values.Image = CType(resources.GetObject("chbtnMonitorV.Values.Image"), System.Drawing.Image)
        Me.chbtnMonitorV.Values.Text = "Monitor V"
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(568, 348)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(90, 25)
        Me.btnStart.TabIndex = 1
        Me.btnStart.TabStop = False
        Me.btnStart.Values.Text = "Spustit plán"
        '
        'chbtnInternet
        '
        Me.chbtnInternet.Location = New System.Drawing.Point(456, 11)
        Me.chbtnInternet.Name = "chbtnInternet"
        Me.chbtnInternet.Size = New System.Drawing.Size(56, 75)
        Me.chbtnInternet.StateCheckedNormal.Back.Color1 = System.Drawing.Color.White
        Me.chbtnInternet.StateCheckedNormal.Back.Color2 = System.Drawing.Color.White
        Me.chbtnInternet.StateCheckedPressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnInternet.StateCheckedPressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnInternet.StateCheckedTracking.Back.Color1 = System.Drawing.Color.White
        Me.chbtnInternet.StateCheckedTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnInternet.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnInternet.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnInternet.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.chbtnInternet.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.chbtnInternet.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbtnInternet.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.chbtnInternet.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnInternet.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnInternet.StatePressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnInternet.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnInternet.StateTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnInternet.TabIndex = 12
        Me.chbtnInternet.TabStop = False
        Me.chbtnInternet.Values.Image = CType(resources.GetObject("chbtnInternet.Values.Image"), System.Drawing.Image)
        Me.chbtnInternet.Values.Text = "Internet"
        '
        'lblErrorLog
        '
        Me.lblErrorLog.Location = New System.Drawing.Point(572, 144)
        Me.lblErrorLog.Name = "lblErrorLog"
        Me.lblErrorLog.Size = New System.Drawing.Size(22, 18)
        Me.lblErrorLog.TabIndex = 38
        Me.lblErrorLog.Values.Image = My.Resources.Resources._16_error
        Me.lblErrorLog.Values.Text = ""
        Me.lblErrorLog.Visible = False
        '
        'chbtnDownload
        '
        Me.chbtnDownload.Location = New System.Drawing.Point(512, 11)
        Me.chbtnDownload.Name = "chbtnDownload"
        Me.chbtnDownload.Size = New System.Drawing.Size(56, 75)
        Me.chbtnDownload.StateCheckedNormal.Back.Color1 = System.Drawing.Color.White
        Me.chbtnDownload.StateCheckedNormal.Back.Color2 = System.Drawing.Color.White
        Me.chbtnDownload.StateCheckedPressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnDownload.StateCheckedPressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnDownload.StateCheckedTracking.Back.Color1 = System.Drawing.Color.White
        Me.chbtnDownload.StateCheckedTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnDownload.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnDownload.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnDownload.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.chbtnDownload.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.chbtnDownload.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbtnDownload.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.chbtnDownload.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnDownload.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnDownload.StatePressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnDownload.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnDownload.StateTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnDownload.TabIndex = 10
        Me.chbtnDownload.TabStop = False
        Me.chbtnDownload.Values.Image = CType(resources.GetObject("chbtnDownload.Values.Image"), System.Drawing.Image)
        Me.chbtnDownload.Values.Text = "Download"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(612, 170)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(30, 20)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'chbtnUpload
        '
        Me.chbtnUpload.Location = New System.Drawing.Point(568, 11)
        Me.chbtnUpload.Name = "chbtnUpload"
        Me.chbtnUpload.Size = New System.Drawing.Size(56, 75)
        Me.chbtnUpload.StateCheckedNormal.Back.Color1 = System.Drawing.Color.White
        Me.chbtnUpload.StateCheckedNormal.Back.Color2 = System.Drawing.Color.White
        Me.chbtnUpload.StateCheckedPressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnUpload.StateCheckedPressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnUpload.StateCheckedTracking.Back.Color1 = System.Drawing.Color.White
        Me.chbtnUpload.StateCheckedTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnUpload.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnUpload.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnUpload.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.chbtnUpload.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.chbtnUpload.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbtnUpload.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.chbtnUpload.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnUpload.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chbtnUpload.StatePressed.Back.Color1 = System.Drawing.Color.White
        Me.chbtnUpload.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.chbtnUpload.StateTracking.Back.Color2 = System.Drawing.Color.White
        Me.chbtnUpload.TabIndex = 11
        Me.chbtnUpload.TabStop = False
        Me.chbtnUpload.Values.Image = CType(resources.GetObject("chbtnUpload.Values.Image"), System.Drawing.Image)
        Me.chbtnUpload.Values.Text = "Upload"
        '
        'beRAM
        '
        Me.beRAM.AutoSize = False
        Me.beRAM.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ControlAlternate
        Me.beRAM.Location = New System.Drawing.Point(365, 243)
        Me.beRAM.Name = "beRAM"
        Me.beRAM.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.beRAM.Size = New System.Drawing.Size(1, 27)
        Me.beRAM.Text = "KryptonBorderEdge9"
        '
        'lblRamS
        '
        Me.lblRamS.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblRamS.Location = New System.Drawing.Point(284, 247)
        Me.lblRamS.Name = "lblRamS"
        Me.lblRamS.Size = New System.Drawing.Size(15, 20)
        Me.lblRamS.TabIndex = 22
        Me.lblRamS.TabStop = False
        Me.lblRamS.Values.Text = "-"
        Me.lblRamS.Visible = False
        '
        'lblRamP
        '
        Me.lblRamP.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblRamP.Location = New System.Drawing.Point(198, 246)
        Me.lblRamP.Name = "lblRamP"
        Me.lblRamP.Size = New System.Drawing.Size(15, 20)
        Me.lblRamP.TabIndex = 21
        Me.lblRamP.TabStop = False
        Me.lblRamP.Values.Text = "-"
        Me.lblRamP.Visible = False
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel28.Location = New System.Drawing.Point(568, 118)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(110, 20)
        Me.KryptonLabel28.TabIndex = 95
        Me.KryptonLabel28.Values.Text = "Chybová konzole"
        '
        'tbRamSec
        '
        Me.tbRamSec.Location = New System.Drawing.Point(281, 246)
        Me.tbRamSec.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.tbRamSec.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.tbRamSec.Name = "tbRamSec"
        Me.tbRamSec.Size = New System.Drawing.Size(42, 22)
        Me.tbRamSec.TabIndex = 17
        Me.tbRamSec.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'tbRamProc
        '
        Me.tbRamProc.Location = New System.Drawing.Point(195, 245)
        Me.tbRamProc.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.tbRamProc.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.tbRamProc.Name = "tbRamProc"
        Me.tbRamProc.Size = New System.Drawing.Size(42, 22)
        Me.tbRamProc.TabIndex = 16
        Me.tbRamProc.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblRamDefault
        '
        Me.lblRamDefault.Location = New System.Drawing.Point(132, 246)
        Me.lblRamDefault.Name = "lblRamDefault"
        Me.lblRamDefault.Size = New System.Drawing.Size(17, 20)
        Me.lblRamDefault.TabIndex = 24
        Me.lblRamDefault.Values.Text = "0"
        Me.lblRamDefault.Visible = False
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Location = New System.Drawing.Point(259, 245)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(24, 20)
        Me.KryptonLabel33.TabIndex = 134
        Me.KryptonLabel33.Values.Text = "na"
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.Location = New System.Drawing.Point(164, 246)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(32, 20)
        Me.KryptonLabel34.TabIndex = 133
        Me.KryptonLabel34.Values.Text = "pod"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Location = New System.Drawing.Point(326, 246)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(28, 20)
        Me.KryptonLabel35.TabIndex = 29
        Me.KryptonLabel35.Values.Text = "sec"
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Location = New System.Drawing.Point(240, 246)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(21, 20)
        Me.KryptonLabel36.TabIndex = 131
        Me.KryptonLabel36.Values.Text = "%"
        '
        'pbRAM
        '
        Me.pbRAM.EditValue = "50"
    End Sub

End Class
