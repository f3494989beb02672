Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.lblError03.Name = "lblError03"
        Me.lblError03.Size = New System.Drawing.Size(161, 20)
        Me.lblError03.StateCommon.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblError03.TabIndex = 34
        Me.lblError03.Values.Image = My.Resources.Resources._16_error
        Me.lblError03.Values.Text = "Chyba při zápisu položky"
        Me.lblError03.Visible = False
        Me.panA03image.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.panA03image.Enabled = False
        Me.panA03image.Images.Add(CType(resources.GetObject("panA03image.Images"), System.Drawing.Image))
        Me.panA03image.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.panA03image.Location = New System.Drawing.Point(6, 5)
        Me.panA03image.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.panA03image.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panA03image.Name = "panA03image"
        Me.panA03image.ScrollButtonFadeAnimationTime = 500000
        Me.panA03image.Size = New System.Drawing.Size(75, 75)
        Me.panA03image.TabIndex = 25
        Me.panA03image.Text = "ImageSlider1"
        Me.txNam03.Location = New System.Drawing.Point(161, 15)
        Me.txNam03.Name = "txNam03"
        Me.txNam03.Size = New System.Drawing.Size(143, 20)
        Me.txNam03.TabIndex = 1
        Me.KryptonLabel25.Location = New System.Drawing.Point(90, 15)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel25.TabIndex = 10
        Me.KryptonLabel25.Values.Text = "Název:"
        Me.KryptonLabel26.Location = New System.Drawing.Point(90, 36)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel26.TabIndex = 13
        Me.KryptonLabel26.Values.Text = "Cíl:"
        Me.txAdr03.AllowDrop = True
        Me.txAdr03.Location = New System.Drawing.Point(161, 36)
        Me.txAdr03.Name = "txAdr03"
        Me.txAdr03.Size = New System.Drawing.Size(460, 20)
        Me.txAdr03.TabIndex = 3
        Me.KryptonLabel27.Location = New System.Drawing.Point(621, 36)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(15, 20)
        Me.KryptonLabel27.TabIndex = 17
        Me.KryptonLabel27.Values.Text = "/"
        Me.txPar03.Location = New System.Drawing.Point(636, 36)
        Me.txPar03.Name = "txPar03"
        Me.txPar03.Size = New System.Drawing.Size(178, 20)
        Me.txPar03.TabIndex = 4
        Me.KryptonLabel28.Location = New System.Drawing.Point(310, 15)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel28.TabIndex = 8
        Me.KryptonLabel28.Values.Text = "Kategorie:"
        Me.cbKat03.DropDownWidth = 121
        Me.cbKat03.Location = New System.Drawing.Point(382, 14)
        Me.cbKat03.Name = "cbKat03"
        Me.cbKat03.Size = New System.Drawing.Size(166, 21)
        Me.cbKat03.TabIndex = 2
        Me.KryptonLabel29.Location = New System.Drawing.Point(90, 57)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel29.TabIndex = 15
        Me.KryptonLabel29.Values.Text = "Ikona cíle:"
        Me.txIko03.AllowDrop = True
        Me.txIko03.Location = New System.Drawing.Point(161, 57)
        Me.txIko03.Name = "txIko03"
        Me.txIko03.Size = New System.Drawing.Size(653, 20)
        Me.txIko03.TabIndex = 5
        Me.chbtnPov03.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chbtnPov03.Location = New System.Drawing.Point(554, 15)
        Me.chbtnPov03.Name = "chbtnPov03"
        Me.chbtnPov03.Size = New System.Drawing.Size(72, 20)
        Me.chbtnPov03.TabIndex = 0
        Me.chbtnPov03.TabStop = False
        Me.chbtnPov03.Text = "Zobrazit"
        Me.chbtnPov03.Values.Text = "Zobrazit"
        Me.panA04.Location = New System.Drawing.Point(5, 293)
        Me.panA04.Margin = New System.Windows.Forms.Padding(5, 8, 5, 0)
        Me.panA04.Name = "panA04"
        Me.panA04.Panel.Controls.Add(Me.lblError04)
        Me.panA04.Panel.Controls.Add(Me.panA04image)
        Me.panA04.Panel.Controls.Add(Me.txNam04)
        Me.panA04.Panel.Controls.Add(Me.KryptonLabel30)
        Me.panA04.Panel.Controls.Add(Me.KryptonLabel31)
        Me.panA04.Panel.Controls.Add(Me.txAdr04)
        Me.panA04.Panel.Controls.Add(Me.KryptonLabel32)
        Me.panA04.Panel.Controls.Add(Me.txPar04)
        Me.panA04.Panel.Controls.Add(Me.KryptonLabel33)
        Me.panA04.Panel.Controls.Add(Me.cbKat04)
        Me.panA04.Panel.Controls.Add(Me.KryptonLabel34)
        Me.panA04.Panel.Controls.Add(Me.txIko04)
        Me.panA04.Panel.Controls.Add(Me.chbtnPov04)
        Me.panA04.Size = New System.Drawing.Size(829, 87)
        Me.panA04.TabIndex = 61
        Me.lblError04.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblError04.Location = New System.Drawing.Point(632, 14)
        Me.lblError04.Name = "lblError04"
        Me.lblError04.Size = New System.Drawing.Size(161, 20)
        Me.lblError04.StateCommon.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblError04.TabIndex = 34
        Me.lblError04.Values.Image = My.Resources.Resources._16_error
        Me.lblError04.Values.Text = "Chyba při zápisu položky"
        Me.lblError04.Visible = False
        Me.panA04image.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.panA04image.Enabled = False
        Me.panA04image.Images.Add(CType(resources.GetObject("panA04image.Images"), System.Drawing.Image))
        Me.panA04image.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.panA04image.Location = New System.Drawing.Point(6, 5)
        Me.panA04image.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.panA04image.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panA04image.Name = "panA04image"
        Me.panA04image.ScrollButtonFadeAnimationTime = 500000
        Me.panA04image.Size = New System.Drawing.Size(75, 75)
        Me.panA04image.TabIndex = 25
        Me.panA04image.Text = "ImageSlider1"
        Me.txNam04.Location = New System.Drawing.Point(161, 15)
        Me.txNam04.Name = "txNam04"
        Me.txNam04.Size = New System.Drawing.Size(143, 20)
        Me.txNam04.TabIndex = 1
        Me.KryptonLabel30.Location = New System.Drawing.Point(90, 15)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel30.TabIndex = 10
        Me.KryptonLabel30.Values.Text = "Název:"
        Me.KryptonLabel31.Location = New System.Drawing.Point(90, 36)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel31.TabIndex = 13
        Me.KryptonLabel31.Values.Text = "Cíl:"
        Me.txAdr04.AllowDrop = True
        Me.txAdr04.Location = New System.Drawing.Point(161, 36)
        Me.txAdr04.Name = "txAdr04"
        Me.txAdr04.Size = New System.Drawing.Size(460, 20)
        Me.txAdr04.TabIndex = 3
        Me.KryptonLabel32.Location = New System.Drawing.Point(621, 36)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(15, 20)
        Me.KryptonLabel32.TabIndex = 17
        Me.KryptonLabel32.Values.Text = "/"
        Me.txPar04.Location = New System.Drawing.Point(636, 36)
        Me.txPar04.Name = "txPar04"
        Me.txPar04.Size = New System.Drawing.Size(178, 20)
        Me.txPar04.TabIndex = 4
        Me.KryptonLabel33.Location = New System.Drawing.Point(310, 15)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel33.TabIndex = 8
        Me.KryptonLabel33.Values.Text = "Kategorie:"
        Me.cbKat04.DropDownWidth = 121
        Me.cbKat04.Location = New System.Drawing.Point(382, 14)
        Me.cbKat04.Name = "cbKat04"
        Me.cbKat04.Size = New System.Drawing.Size(166, 21)
        Me.cbKat04.TabIndex = 2
        Me.KryptonLabel34.Location = New System.Drawing.Point(90, 57)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel34.TabIndex = 15
        Me.KryptonLabel34.Values.Text = "Ikona cíle:"
        Me.txIko04.AllowDrop = True
        Me.txIko04.Location = New System.Drawing.Point(161, 57)
        Me.txIko04.Name = "txIko04"
        Me.txIko04.Size = New System.Drawing.Size(653, 20)
        Me.txIko04.TabIndex = 5
        Me.chbtnPov04.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chbtnPov04.Location = New System.Drawing.Point(554, 15)
        Me.chbtnPov04.Name = "chbtnPov04"
        Me.chbtnPov04.Size = New System.Drawing.Size(72, 20)
        Me.chbtnPov04.TabIndex = 0
        Me.chbtnPov04.TabStop = False
        Me.chbtnPov04.Text = "Zobrazit"
        Me.chbtnPov04.Values.Text = "Zobrazit"
        Me.panA05.Location = New System.Drawing.Point(5, 388)
        Me.panA05.Margin = New System.Windows.Forms.Padding(5, 8, 5, 0)
        Me.panA05.Name = "panA05"
        Me.panA05.Panel.Controls.Add(Me.lblError05)
        Me.panA05.Panel.Controls.Add(Me.panA05image)
        Me.panA05.Panel.Controls.Add(Me.txNam05)
        Me.panA05.Panel.Controls.Add(Me.KryptonLabel37)
        Me.panA05.Panel.Controls.Add(Me.KryptonLabel38)
        Me.panA05.Panel.Controls.Add(Me.txAdr05)
        Me.panA05.Panel.Controls.Add(Me.KryptonLabel42)
        Me.panA05.Panel.Controls.Add(Me.txPar05)
        Me.panA05.Panel.Controls.Add(Me.KryptonLabel43)
        Me.panA05.Panel.Controls.Add(Me.cbKat05)
        Me.panA05.Panel.Controls.Add(Me.KryptonLabel44)
        Me.panA05.Panel.Controls.Add(Me.txIko05)
        Me.panA05.Panel.Controls.Add(Me.chbtnPov05)
        Me.panA05.Size = New System.Drawing.Size(829, 87)
        Me.panA05.TabIndex = 62
        Me.lblError05.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblError05.Location = New System.Drawing.Point(632, 15)
        Me.lblError05.Name = "lblError05"
        Me.lblError05.Size = New System.Drawing.Size(161, 20)
        Me.lblError05.StateCommon.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblError05.TabIndex = 34
        Me.lblError05.Values.Image = My.Resources.Resources._16_error
        Me.lblError05.Values.Text = "Chyba při zápisu položky"
        Me.lblError05.Visible = False
        Me.panA05image.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.panA05image.Enabled = False
        Me.panA05image.Images.Add(CType(resources.GetObject("panA05image.Images"), System.Drawing.Image))
        Me.panA05image.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.panA05image.Location = New System.Drawing.Point(6, 5)
        Me.panA05image.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.panA05image.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panA05image.Name = "panA05image"
        Me.panA05image.ScrollButtonFadeAnimationTime = 500000
        Me.panA05image.Size = New System.Drawing.Size(75, 75)
        Me.panA05image.TabIndex = 25
        Me.panA05image.Text = "ImageSlider1"
        Me.txNam05.Location = New System.Drawing.Point(161, 15)
        Me.txNam05.Name = "txNam05"
        Me.txNam05.Size = New System.Drawing.Size(143, 20)
        Me.txNam05.TabIndex = 1
        Me.KryptonLabel37.Location = New System.Drawing.Point(90, 15)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel37.TabIndex = 10
        Me.KryptonLabel37.Values.Text = "Název:"
        Me.KryptonLabel38.Location = New System.Drawing.Point(90, 36)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel38.TabIndex = 13
        Me.KryptonLabel38.Values.Text = "Cíl:"
        Me.txAdr05.AllowDrop = True
        Me.txAdr05.Location = New System.Drawing.Point(161, 36)
        Me.txAdr05.Name = "txAdr05"
        Me.txAdr05.Size = New System.Drawing.Size(460, 20)
        Me.txAdr05.TabIndex = 3
        Me.KryptonLabel42.Location = New System.Drawing.Point(621, 36)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.Size = New System.Drawing.Size(15, 20)
        Me.KryptonLabel42.TabIndex = 17
        Me.KryptonLabel42.Values.Text = "/"
        Me.txPar05.Location = New System.Drawing.Point(636, 36)
        Me.txPar05.Name = "txPar05"
        Me.txPar05.Size = New System.Drawing.Size(178, 20)
        Me.txPar05.TabIndex = 4
        Me.KryptonLabel43.Location = New System.Drawing.Point(310, 15)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel43.TabIndex = 8
        Me.KryptonLabel43.Values.Text = "Kategorie:"
        Me.cbKat05.DropDownWidth = 121
        Me.cbKat05.Location = New System.Drawing.Point(382, 14)
        Me.cbKat05.Name = "cbKat05"
        Me.cbKat05.Size = New System.Drawing.Size(166, 21)
        Me.cbKat05.TabIndex = 2
        Me.KryptonLabel44.Location = New System.Drawing.Point(90, 57)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel44.TabIndex = 15
        Me.KryptonLabel44.Values.Text = "Ikona cíle:"
        Me.txIko05.AllowDrop = True
        Me.txIko05.Location = New System.Drawing.Point(161, 57)
        Me.txIko05.Name = "txIko05"
        Me.txIko05.Size = New System.Drawing.Size(653, 20)
        Me.txIko05.TabIndex = 5
        Me.chbtnPov05.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chbtnPov05.Location = New System.Drawing.Point(554, 15)
        Me.chbtnPov05.Name = "chbtnPov05"
        Me.chbtnPov05.Size = New System.Drawing.Size(72, 20)
        Me.chbtnPov05.TabIndex = 0
        Me.chbtnPov05.TabStop = False
        Me.chbtnPov05.Text = "Zobrazit"
        Me.chbtnPov05.Values.Text = "Zobrazit"
        Me.panA06.Location = New System.Drawing.Point(5, 483)
        Me.panA06.Margin = New System.Windows.Forms.Padding(5, 8, 5, 0)
        Me.panA06.Name = "panA06"
        Me.panA06.Panel.Controls.Add(Me.lblError06)
        Me.panA06.Panel.Controls.Add(Me.panA06image)
        Me.panA06.Panel.Controls.Add(Me.txNam06)
        Me.panA06.Panel.Controls.Add(Me.KryptonLabel45)
        Me.panA06.Panel.Controls.Add(Me.KryptonLabel46)
        Me.panA06.Panel.Controls.Add(Me.txAdr06)
        Me.panA06.Panel.Controls.Add(Me.KryptonLabel47)
        Me.panA06.Panel.Controls.Add(Me.txPar06)
        Me.panA06.Panel.Controls.Add(Me.KryptonLabel48)
        Me.panA06.Panel.Controls.Add(Me.cbKat06)
        Me.panA06.Panel.Controls.Add(Me.KryptonLabel49)
        Me.panA06.Panel.Controls.Add(Me.txIko06)
        Me.panA06.Panel.Controls.Add(Me.chbtnPov06)
        Me.panA06.Size = New System.Drawing.Size(829, 87)
        Me.panA06.TabIndex = 63
        Me.lblError06.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblError06.Location = New System.Drawing.Point(632, 14)
        Me.lblError06.Name = "lblError06"
        Me.lblError06.Size = New System.Drawing.Size(161, 20)
        Me.lblError06.StateCommon.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblError06.TabIndex = 34
        Me.lblError06.Values.Image = My.Resources.Resources._16_error
        Me.lblError06.Values.Text = "Chyba při zápisu položky"
        Me.lblError06.Visible = False
        Me.panA06image.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.panA06image.Enabled = False
        Me.panA06image.Images.Add(CType(resources.GetObject("panA06image.Images"), System.Drawing.Image))
        Me.panA06image.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.panA06image.Location = New System.Drawing.Point(6, 5)
        Me.panA06image.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.panA06image.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panA06image.Name = "panA06image"
        Me.panA06image.ScrollButtonFadeAnimationTime = 500000
        Me.panA06image.Size = New System.Drawing.Size(75, 75)
        Me.panA06image.TabIndex = 25
        Me.panA06image.Text = "ImageSlider1"
        Me.txNam06.Location = New System.Drawing.Point(161, 15)
        Me.txNam06.Name = "txNam06"
        Me.txNam06.Size = New System.Drawing.Size(143, 20)
        Me.txNam06.TabIndex = 1
        Me.KryptonLabel45.Location = New System.Drawing.Point(90, 15)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel45.TabIndex = 10
        Me.KryptonLabel45.Values.Text = "Název:"
        Me.KryptonLabel46.Location = New System.Drawing.Point(90, 36)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel46.TabIndex = 13
        Me.KryptonLabel46.Values.Text = "Cíl:"
        Me.txAdr06.AllowDrop = True
        Me.txAdr06.Location = New System.Drawing.Point(161, 36)
        Me.txAdr06.Name = "txAdr06"
        Me.txAdr06.Size = New System.Drawing.Size(460, 20)
        Me.txAdr06.TabIndex = 3
        Me.KryptonLabel47.Location = New System.Drawing.Point(621, 36)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.Size = New System.Drawing.Size(15, 20)
        Me.KryptonLabel47.TabIndex = 17
        Me.KryptonLabel47.Values.Text = "/"
        Me.txPar06.Location = New System.Drawing.Point(636, 36)
        Me.txPar06.Name = "txPar06"
        Me.txPar06.Size = New System.Drawing.Size(178, 20)
        Me.txPar06.TabIndex = 4
        Me.KryptonLabel48.Location = New System.Drawing.Point(310, 15)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel48.TabIndex = 8
        Me.KryptonLabel48.Values.Text = "Kategorie:"
        Me.cbKat06.DropDownWidth = 121
        Me.cbKat06.Location = New System.Drawing.Point(382, 14)
        Me.cbKat06.Name = "cbKat06"
        Me.cbKat06.Size = New System.Drawing.Size(166, 21)
        Me.cbKat06.TabIndex = 2
        Me.KryptonLabel49.Location = New System.Drawing.Point(90, 57)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel49.TabIndex = 15
        Me.KryptonLabel49.Values.Text = "Ikona cíle:"
        Me.txIko06.AllowDrop = True
        Me.txIko06.Location = New System.Drawing.Point(161, 57)
        Me.txIko06.Name = "txIko06"
        Me.txIko06.Size = New System.Drawing.Size(653, 20)
        Me.txIko06.TabIndex = 5
        Me.chbtnPov06.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chbtnPov06.Location = New System.Drawing.Point(554, 15)
        Me.chbtnPov06.Name = "chbtnPov06"
        Me.chbtnPov06.Size = New System.Drawing.Size(72, 20)
        Me.chbtnPov06.TabIndex = 0
        Me.chbtnPov06.TabStop = False
        Me.chbtnPov06.Text = "Zobrazit"
        Me.chbtnPov06.Values.Text = "Zobrazit"
        Me.panA07.Location = New System.Drawing.Point(5, 578)
        Me.panA07.Margin = New System.Windows.Forms.Padding(5, 8, 5, 0)
        Me.panA07.Name = "panA07"
        Me.panA07.Panel.Controls.Add(Me.lblError07)
        Me.panA07.Panel.Controls.Add(Me.KryptonLabel52)
        Me.panA07.Panel.Controls.Add(Me.panA07image)
        Me.panA07.Panel.Controls.Add(Me.txNam07)
        Me.panA07.Panel.Controls.Add(Me.KryptonLabel50)
        Me.panA07.Panel.Controls.Add(Me.KryptonLabel51)
        Me.panA07.Panel.Controls.Add(Me.txAdr07)
        Me.panA07.Panel.Controls.Add(Me.txPar07)
        Me.panA07.Panel.Controls.Add(Me.KryptonLabel53)
        Me.panA07.Panel.Controls.Add(Me.cbKat07)
        Me.panA07.Panel.Controls.Add(Me.KryptonLabel54)
        Me.panA07.Panel.Controls.Add(Me.txIko07)
        Me.panA07.Panel.Controls.Add(Me.chbtnPov07)
        Me.panA07.Size = New System.Drawing.Size(829, 87)
        Me.panA07.TabIndex = 64
        Me.lblError07.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblError07.Location = New System.Drawing.Point(632, 14)
        Me.lblError07.Name = "lblError07"
        Me.lblError07.Size = New System.Drawing.Size(161, 20)
        Me.lblError07.StateCommon.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblError07.TabIndex = 34
        Me.lblError07.Values.Image = My.Resources.Resources._16_error
        Me.lblError07.Values.Text = "Chyba při zápisu položky"
        Me.lblError07.Visible = False
        Me.KryptonLabel52.Location = New System.Drawing.Point(90, 36)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel52.TabIndex = 26
        Me.KryptonLabel52.Values.Text = "Cíl:"
        Me.panA07image.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.panA07image.Enabled = False
        Me.panA07image.Images.Add(CType(resources.GetObject("panA07image.Images"), System.Drawing.Image))
        Me.panA07image.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.panA07image.Location = New System.Drawing.Point(6, 5)
        Me.panA07image.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.panA07image.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panA07image.Name = "panA07image"
        Me.panA07image.ScrollButtonFadeAnimationTime = 500000
        Me.panA07image.Size = New System.Drawing.Size(75, 75)
        Me.panA07image.TabIndex = 25
        Me.panA07image.Text = "ImageSlider1"
        Me.txNam07.Location = New System.Drawing.Point(161, 15)
        Me.txNam07.Name = "txNam07"
        Me.txNam07.Size = New System.Drawing.Size(143, 20)
        Me.txNam07.TabIndex = 1
        Me.KryptonLabel50.Location = New System.Drawing.Point(90, 15)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel50.TabIndex = 10
        Me.KryptonLabel50.Values.Text = "Název:"
        Me.KryptonLabel51.Location = New System.Drawing.Point(621, 36)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.Size = New System.Drawing.Size(15, 20)
        Me.KryptonLabel51.TabIndex = 13
        Me.KryptonLabel51.Values.Text = "/"
        Me.txAdr07.AllowDrop = True
        Me.txAdr07.Location = New System.Drawing.Point(161, 36)
        Me.txAdr07.Name = "txAdr07"
        Me.txAdr07.Size = New System.Drawing.Size(460, 20)
        Me.txAdr07.TabIndex = 3
        Me.txPar07.Location = New System.Drawing.Point(636, 36)
        Me.txPar07.Name = "txPar07"
        Me.txPar07.Size = New System.Drawing.Size(178, 20)
        Me.txPar07.TabIndex = 4
        Me.KryptonLabel53.Location = New System.Drawing.Point(310, 15)
        Me.KryptonLabel53.Name = "KryptonLabel53"
        Me.KryptonLabel53.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel53.TabIndex = 8
        Me.KryptonLabel53.Values.Text = "Kategorie:"
        Me.cbKat07.DropDownWidth = 121
        Me.cbKat07.Location = New System.Drawing.Point(382, 14)
        Me.cbKat07.Name = "cbKat07"
        Me.cbKat07.Size = New System.Drawing.Size(166, 21)
        Me.cbKat07.TabIndex = 2
        Me.KryptonLabel54.Location = New System.Drawing.Point(90, 57)
        Me.KryptonLabel54.Name = "KryptonLabel54"
        Me.KryptonLabel54.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel54.TabIndex = 15
        Me.KryptonLabel54.Values.Text = "Ikona cíle:"
        Me.txIko07.AllowDrop = True
        Me.txIko07.Location = New System.Drawing.Point(161, 57)
        Me.txIko07.Name = "txIko07"
        Me.txIko07.Size = New System.Drawing.Size(653, 20)
        Me.txIko07.TabIndex = 5
        Me.chbtnPov07.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chbtnPov07.Location = New System.Drawing.Point(554, 14)
        Me.chbtnPov07.Name = "chbtnPov07"
        Me.chbtnPov07.Size = New System.Drawing.Size(72, 20)
        Me.chbtnPov07.TabIndex = 0
        Me.chbtnPov07.TabStop = False
        Me.chbtnPov07.Text = "Zobrazit"
        Me.chbtnPov07.Values.Text = "Zobrazit"
        Me.panA08.Location = New System.Drawing.Point(5, 673)
        Me.panA08.Margin = New System.Windows.Forms.Padding(5, 8, 5, 0)
        Me.panA08.Name = "panA08"
        Me.panA08.Panel.Controls.Add(Me.lblError08)
        Me.panA08.Panel.Controls.Add(Me.panA08image)
        Me.panA08.Panel.Controls.Add(Me.txNam08)
        Me.panA08.Panel.Controls.Add(Me.KryptonLabel55)
        Me.panA08.Panel.Controls.Add(Me.KryptonLabel56)
        Me.panA08.Panel.Controls.Add(Me.txAdr08)
        Me.panA08.Panel.Controls.Add(Me.KryptonLabel57)
        Me.panA08.Panel.Controls.Add(Me.txPar08)
        Me.panA08.Panel.Controls.Add(Me.KryptonLabel58)
        Me.panA08.Panel.Controls.Add(Me.cbKat08)
        Me.panA08.Panel.Controls.Add(Me.KryptonLabel59)
        Me.panA08.Panel.Controls.Add(Me.txIko08)
        Me.panA08.Panel.Controls.Add(Me.chbtnPov08)
        Me.panA08.Size = New System.Drawing.Size(829, 87)
        Me.panA08.TabIndex = 65
        Me.lblError08.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblError08.Location = New System.Drawing.Point(632, 9)
        Me.lblError08.Name = "lblError08"
        Me.lblError08.Size = New System.Drawing.Size(161, 20)
        Me.lblError08.StateCommon.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblError08.TabIndex = 34
        Me.lblError08.Values.Image = My.Resources.Resources._16_error
        Me.lblError08.Values.Text = "Chyba při zápisu položky"
        Me.lblError08.Visible = False
        Me.panA08image.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.panA08image.Enabled = False
        Me.panA08image.Images.Add(CType(resources.GetObject("panA08image.Images"), System.Drawing.Image))
        Me.panA08image.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.panA08image.Location = New System.Drawing.Point(6, 5)
        Me.panA08image.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.panA08image.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panA08image.Name = "panA08image"
        Me.panA08image.ScrollButtonFadeAnimationTime = 500000
        Me.panA08image.Size = New System.Drawing.Size(75, 75)
        Me.panA08image.TabIndex = 25
        Me.panA08image.Text = "ImageSlider1"
        Me.txNam08.Location = New System.Drawing.Point(161, 15)
        Me.txNam08.Name = "txNam08"
        Me.txNam08.Size = New System.Drawing.Size(143, 20)
        Me.txNam08.TabIndex = 1
        Me.KryptonLabel55.Location = New System.Drawing.Point(90, 15)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel55.TabIndex = 10
        Me.KryptonLabel55.Values.Text = "Název:"
        Me.KryptonLabel56.Location = New System.Drawing.Point(90, 36)
        Me.KryptonLabel56.Name = "KryptonLabel56"
        Me.KryptonLabel56.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel56.TabIndex = 13
        Me.KryptonLabel56.Values.Text = "Cíl:"
        Me.txAdr08.AllowDrop = True
        Me.txAdr08.Location = New System.Drawing.Point(161, 36)
        Me.txAdr08.Name = "txAdr08"
        Me.txAdr08.Size = New System.Drawing.Size(460, 20)
        Me.txAdr08.TabIndex = 3
        Me.KryptonLabel57.Location = New System.Drawing.Point(621, 36)
        Me.KryptonLabel57.Name = "KryptonLabel57"
        Me.KryptonLabel57.Size = New System.Drawing.Size(15, 20)
        Me.KryptonLabel57.TabIndex = 17
        Me.KryptonLabel57.Values.Text = "/"
        Me.txPar08.Location = New System.Drawing.Point(636, 36)
        Me.txPar08.Name = "txPar08"
        Me.txPar08.Size = New System.Drawing.Size(178, 20)
        Me.txPar08.TabIndex = 4
        Me.KryptonLabel58.Location = New System.Drawing.Point(310, 10)
        Me.KryptonLabel58.Name = "KryptonLabel58"
        Me.KryptonLabel58.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel58.TabIndex = 8
        Me.KryptonLabel58.Values.Text = "Kategorie:"
        Me.cbKat08.DropDownWidth = 121
        Me.cbKat08.Location = New System.Drawing.Point(382, 9)
        Me.cbKat08.Name = "cbKat08"
        Me.cbKat08.Size = New System.Drawing.Size(166, 21)
        Me.cbKat08.TabIndex = 2
        Me.KryptonLabel59.Location = New System.Drawing.Point(90, 57)
        Me.KryptonLabel59.Name = "KryptonLabel59"
        Me.KryptonLabel59.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel59.TabIndex = 15
    End Sub

End Class
