Option Strict On
Partial Public Class Form1

    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonLabel59.Values.Text = "Ikona cíle:"
        Me.txIko08.AllowDrop = True
        Me.txIko08.Location = New System.Drawing.Point(161, 57)
        Me.txIko08.Name = "txIko08"
        Me.txIko08.Size = New System.Drawing.Size(653, 20)
        Me.txIko08.TabIndex = 5
        Me.chbtnPov08.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.chbtnPov08.Location = New System.Drawing.Point(554, 10)
        Me.chbtnPov08.Name = "chbtnPov08"
        Me.chbtnPov08.Size = New System.Drawing.Size(72, 20)
        Me.chbtnPov08.TabIndex = 0
        Me.chbtnPov08.TabStop = False
        Me.chbtnPov08.Text = "Zobrazit"
        Me.chbtnPov08.Values.Text = "Zobrazit"
        Me.panA09.Location = New System.Drawing.Point(5, 768)
        Me.panA09.Margin = New System.Windows.Forms.Padding(5, 8, 5, 0)
        Me.panA09.Name = "panA09"
        Me.panA09.Panel.Controls.Add(Me.lblError09)
        Me.panA09.Panel.Controls.Add(Me.panA09image)
        Me.panA09.Panel.Controls.Add(Me.txNam09)
        Me.panA09.Panel.Controls.Add(Me.KryptonLabel60)
        Me.panA09.Panel.Controls.Add(Me.KryptonLabel61)
        Me.panA09.Panel.Controls.Add(Me.txAdr09)
        Me.panA09.Panel.Controls.Add(Me.KryptonLabel62)
        Me.panA09.Panel.Controls.Add(Me.txPar09)
        Me.panA09.Panel.Controls.Add(Me.KryptonLabel63)
        Me.panA09.Panel.Controls.Add(Me.cbKat09)
        Me.panA09.Panel.Controls.Add(Me.KryptonLabel64)
        Me.panA09.Panel.Controls.Add(Me.txIko09)
        Me.panA09.Panel.Controls.Add(Me.chbtnPov09)
        Me.panA09.Size = New System.Drawing.Size(829, 87)
        Me.panA09.TabIndex = 66
        Me.lblError09.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.lblError09.Location = New System.Drawing.Point(632, 15)
        Me.lblError09.Name = "lblError09"
        Me.lblError09.Size = New System.Drawing.Size(161, 20)
        Me.lblError09.StateCommon.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblError09.TabIndex = 34
        Me.lblError09.Values.Image = My.Resources.Resources._16_error
        Me.lblError09.Values.Text = "Chyba při zápisu položky"
        Me.lblError09.Visible = False
        Me.panA09image.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.panA09image.Enabled = False
        Me.panA09image.Images.Add(CType(resources.GetObject("panA09image.Images"), System.Drawing.Image))
        Me.panA09image.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.panA09image.Location = New System.Drawing.Point(6, 5)
        Me.panA09image.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.panA09image.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panA09image.Name = "panA09image"
        Me.panA09image.ScrollButtonFadeAnimationTime = 500000
        Me.panA09image.Size = New System.Drawing.Size(75, 75)
        Me.panA09image.TabIndex = 25
        Me.panA09image.Text = "ImageSlider1"
        Me.txNam09.Location = New System.Drawing.Point(161, 15)
        Me.txNam09.Name = "txNam09"
        Me.txNam09.Size = New System.Drawing.Size(143, 20)
        Me.txNam09.TabIndex = 1
        Me.KryptonLabel60.Location = New System.Drawing.Point(90, 15)
        Me.KryptonLabel60.Name = "KryptonLabel60"
        Me.KryptonLabel60.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel60.TabIndex = 10
        Me.KryptonLabel60.Values.Text = "Název:"
        Me.KryptonLabel61.Location = New System.Drawing.Point(90, 36)
        Me.KryptonLabel61.Name = "KryptonLabel61"
        Me.KryptonLabel61.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel61.TabIndex = 13
        Me.KryptonLabel61.Values.Text = "Cíl:"
        Me.txAdr09.AllowDrop = True
        Me.txAdr09.Location = New System.Drawing.Point(161, 36)
        Me.txAdr09.Name = "txAdr09"
        Me.txAdr09.Size = New System.Drawing.Size(460, 20)
        Me.txAdr09.TabIndex = 3
        Me.KryptonLabel62.Location = New System.Drawing.Point(621, 36)
        Me.KryptonLabel62.Name = "KryptonLabel62"
        Me.KryptonLabel62.Size = New System.Drawing.Size(15, 20)
        Me.KryptonLabel62.TabIndex = 17
        Me.KryptonLabel62.Values.Text = "/"
        Me.txPar09.Location = New System.Drawing.Point(636, 36)
        Me.txPar09.Name = "txPar09"
        Me.txPar09.Size = New System.Drawing.Size(178, 20)
        Me.txPar09.TabIndex = 4
        Me.KryptonLabel63.Location = New System.Drawing.Point(310, 15)
        Me.KryptonLabel63.Name = "KryptonLabel63"
        Me.KryptonLabel63.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel63.TabIndex = 8
        Me.KryptonLabel63.Values.Text = "Kategorie:"
        Me.cbKat09.DropDownWidth = 121
        Me.cbKat09.Location = New System.Drawing.Point(382, 14)
        Me.cbKat09.Name = "cbKat09"
        Me.cbKat09.Size = New System.Drawing.Size(166, 21)
        Me.cbKat09.TabIndex = 2
        Me.KryptonLabel64.Location = New System.Drawing.Point(90, 57)
        Me.KryptonLabel64.Name = "KryptonLabel64"
        Me.KryptonLabel64.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel64.TabIndex = 15
        Me.KryptonLabel64.Values.Text = "Ikona cíle:"
        Me.txIko09.AllowDrop = True
        Me.txIko09.Location = New System.Drawing.Point(161, 57)
        Me.txIko09.Name = "txIko09"
        Me.txIko09.Size = New System.Drawing.Size(653, 20)
        Me.txIko09.TabIndex = 5
        Me.chbtnPov09.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.chbtnPov09.Location = New System.Drawing.Point(554, 15)
        Me.chbtnPov09.Name = "chbtnPov09"
        Me.chbtnPov09.Size = New System.Drawing.Size(72, 20)
        Me.chbtnPov09.TabIndex = 0
        Me.chbtnPov09.TabStop = False
        Me.chbtnPov09.Text = "Zobrazit"
        Me.chbtnPov09.Values.Text = "Zobrazit"
        Me.panA10.Location = New System.Drawing.Point(5, 863)
        Me.panA10.Margin = New System.Windows.Forms.Padding(5, 8, 5, 8)
        Me.panA10.Name = "panA10"
        Me.panA10.Panel.Controls.Add(Me.lblError10)
        Me.panA10.Panel.Controls.Add(Me.panA10image)
        Me.panA10.Panel.Controls.Add(Me.txNam10)
        Me.panA10.Panel.Controls.Add(Me.KryptonLabel65)
        Me.panA10.Panel.Controls.Add(Me.KryptonLabel66)
        Me.panA10.Panel.Controls.Add(Me.txAdr10)
        Me.panA10.Panel.Controls.Add(Me.KryptonLabel67)
        Me.panA10.Panel.Controls.Add(Me.txPar10)
        Me.panA10.Panel.Controls.Add(Me.KryptonLabel68)
        Me.panA10.Panel.Controls.Add(Me.cbKat10)
        Me.panA10.Panel.Controls.Add(Me.KryptonLabel69)
        Me.panA10.Panel.Controls.Add(Me.txIko10)
        Me.panA10.Panel.Controls.Add(Me.chbtnPov10)
        Me.panA10.Size = New System.Drawing.Size(829, 87)
        Me.panA10.TabIndex = 67
        Me.lblError10.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.lblError10.Location = New System.Drawing.Point(632, 15)
        Me.lblError10.Name = "lblError10"
        Me.lblError10.Size = New System.Drawing.Size(161, 20)
        Me.lblError10.StateCommon.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblError10.TabIndex = 34
        Me.lblError10.Values.Image = My.Resources.Resources._16_error
        Me.lblError10.Values.Text = "Chyba při zápisu položky"
        Me.lblError10.Visible = False
        Me.panA10image.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.panA10image.Enabled = False
        Me.panA10image.Images.Add(CType(resources.GetObject("panA10image.Images"), System.Drawing.Image))
        Me.panA10image.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.panA10image.Location = New System.Drawing.Point(6, 5)
        Me.panA10image.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.panA10image.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panA10image.Name = "panA10image"
        Me.panA10image.ScrollButtonFadeAnimationTime = 500000
        Me.panA10image.Size = New System.Drawing.Size(75, 75)
        Me.panA10image.TabIndex = 25
        Me.panA10image.Text = "ImageSlider1"
        Me.txNam10.Location = New System.Drawing.Point(161, 15)
        Me.txNam10.Name = "txNam10"
        Me.txNam10.Size = New System.Drawing.Size(143, 20)
        Me.txNam10.TabIndex = 1
        Me.KryptonLabel65.Location = New System.Drawing.Point(90, 15)
        Me.KryptonLabel65.Name = "KryptonLabel65"
        Me.KryptonLabel65.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel65.TabIndex = 10
        Me.KryptonLabel65.Values.Text = "Název:"
        Me.KryptonLabel66.Location = New System.Drawing.Point(90, 36)
        Me.KryptonLabel66.Name = "KryptonLabel66"
        Me.KryptonLabel66.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel66.TabIndex = 13
        Me.KryptonLabel66.Values.Text = "Cíl:"
        Me.txAdr10.AllowDrop = True
        Me.txAdr10.Location = New System.Drawing.Point(161, 36)
        Me.txAdr10.Name = "txAdr10"
        Me.txAdr10.Size = New System.Drawing.Size(460, 20)
        Me.txAdr10.TabIndex = 3
        Me.KryptonLabel67.Location = New System.Drawing.Point(621, 36)
        Me.KryptonLabel67.Name = "KryptonLabel67"
        Me.KryptonLabel67.Size = New System.Drawing.Size(15, 20)
        Me.KryptonLabel67.TabIndex = 17
        Me.KryptonLabel67.Values.Text = "/"
        Me.txPar10.Location = New System.Drawing.Point(636, 36)
        Me.txPar10.Name = "txPar10"
        Me.txPar10.Size = New System.Drawing.Size(178, 20)
        Me.txPar10.TabIndex = 4
        Me.KryptonLabel68.Location = New System.Drawing.Point(310, 15)
        Me.KryptonLabel68.Name = "KryptonLabel68"
        Me.KryptonLabel68.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel68.TabIndex = 8
        Me.KryptonLabel68.Values.Text = "Kategorie:"
        Me.cbKat10.DropDownWidth = 121
        Me.cbKat10.Location = New System.Drawing.Point(382, 14)
        Me.cbKat10.Name = "cbKat10"
        Me.cbKat10.Size = New System.Drawing.Size(166, 21)
        Me.cbKat10.TabIndex = 2
        Me.KryptonLabel69.Location = New System.Drawing.Point(90, 57)
        Me.KryptonLabel69.Name = "KryptonLabel69"
        Me.KryptonLabel69.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel69.TabIndex = 15
        Me.KryptonLabel69.Values.Text = "Ikona cíle:"
        Me.txIko10.AllowDrop = True
        Me.txIko10.Location = New System.Drawing.Point(161, 57)
        Me.txIko10.Name = "txIko10"
        Me.txIko10.Size = New System.Drawing.Size(653, 20)
        Me.txIko10.TabIndex = 5
        Me.chbtnPov10.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.chbtnPov10.Location = New System.Drawing.Point(554, 15)
        Me.chbtnPov10.Name = "chbtnPov10"
        Me.chbtnPov10.Size = New System.Drawing.Size(72, 20)
        Me.chbtnPov10.TabIndex = 0
        Me.chbtnPov10.TabStop = False
        Me.chbtnPov10.Text = "Zobrazit"
        Me.chbtnPov10.Values.Text = "Zobrazit"
        Me.tempKat.FormattingEnabled = True
        Me.tempKat.Location = New System.Drawing.Point(641, 4)
        Me.tempKat.Name = "tempKat"
        Me.tempKat.Size = New System.Drawing.Size(120, 17)
        Me.tempKat.TabIndex = 58
        Me.tempKat.Visible = False
        Me.KryptonButton3.Location = New System.Drawing.Point(583, 6)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.Size = New System.Drawing.Size(117, 25)
        Me.KryptonButton3.TabIndex = 12
        Me.KryptonButton3.Values.Text = "Test aktivoavání"
        Me.KryptonButton3.Visible = False
        Me.tempList.FormattingEnabled = True
        Me.tempList.Location = New System.Drawing.Point(645, 11)
        Me.tempList.Name = "tempList"
        Me.tempList.Size = New System.Drawing.Size(120, 17)
        Me.tempList.TabIndex = 2
        Me.tempList.Visible = False
        Me.Button1.Location = New System.Drawing.Point(601, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        Me.KryptonHeader7.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny2})
        Me.KryptonHeader7.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader7.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader7.Name = "KryptonHeader7"
        Me.KryptonHeader7.Size = New System.Drawing.Size(858, 30)
        Me.KryptonHeader7.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader7.TabIndex = 0
        Me.KryptonHeader7.Values.Description = ""
        Me.KryptonHeader7.Values.Heading = "Editace zobrazených položek"
        Me.KryptonHeader7.Values.Image = Nothing
        Me.ButtonSpecAny2.Style = CType(15, ComponentFactory.Krypton.Toolkit.PaletteButtonStyle)
        Me.ButtonSpecAny2.Text = "Uložit změny"
        Me.ButtonSpecAny2.UniqueName = "FF5BE2794A764F039B80E6D9E09525E7"
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.PageVisible = False
        Me.XtraTabPage2.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage2.Text = "XtraTabPage2"
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.PageVisible = False
        Me.XtraTabPage3.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage3.Text = "XtraTabPage3"
        Me.XtraTabPage9.Controls.Add(Me.KryptonGroup18)
        Me.XtraTabPage9.Controls.Add(Me.KryptonGroup5)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage9.Text = "Nastavení"
        Me.KryptonGroup18.Location = New System.Drawing.Point(12, 167)
        Me.KryptonGroup18.Name = "KryptonGroup18"
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonLabel74)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonLabel73)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonLabel72)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonBorderEdge3)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonLabel71)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonButton4)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonBorderEdge2)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonButton5)
        Me.KryptonGroup18.Panel.Controls.Add(Me.tbAddKategorii)
        Me.KryptonGroup18.Panel.Controls.Add(Me.lbKategorie)
        Me.KryptonGroup18.Panel.Controls.Add(Me.ImageSlider4)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonHeader8)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonLabel70)
        Me.KryptonGroup18.Size = New System.Drawing.Size(858, 263)
        Me.KryptonGroup18.TabIndex = 8
        Me.KryptonLabel74.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel74.Location = New System.Drawing.Point(427, 39)
        Me.KryptonLabel74.Name = "KryptonLabel74"
        Me.KryptonLabel74.Size = New System.Drawing.Size(111, 20)
        Me.KryptonLabel74.TabIndex = 27
        Me.KryptonLabel74.Values.Text = "Seznam kategorií"
        Me.KryptonLabel73.Location = New System.Drawing.Point(129, 166)
        Me.KryptonLabel73.Name = "KryptonLabel73"
        Me.KryptonLabel73.Size = New System.Drawing.Size(278, 52)
        Me.KryptonLabel73.TabIndex = 26
        Me.KryptonLabel73.Values.Text = "Vyberte kategorii v seznamu a zvolte odstranit." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Odstraněním nebude tento název v nabídce. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Umístěné položky v této kategorii stále zůstanou."
        Me.KryptonLabel72.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel72.Location = New System.Drawing.Point(130, 140)
        Me.KryptonLabel72.Name = "KryptonLabel72"
        Me.KryptonLabel72.Size = New System.Drawing.Size(133, 20)
        Me.KryptonLabel72.TabIndex = 25
        Me.KryptonLabel72.Values.Text = "Odstranění kategorie"
        Me.KryptonBorderEdge3.AutoSize = False
        Me.KryptonBorderEdge3.Location = New System.Drawing.Point(130, 81)
        Me.KryptonBorderEdge3.Name = "KryptonBorderEdge3"
        Me.KryptonBorderEdge3.Size = New System.Drawing.Size(279, 1)
        Me.KryptonBorderEdge3.Text = "KryptonBorderEdge3"
        Me.KryptonLabel71.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel71.Location = New System.Drawing.Point(130, 88)
        Me.KryptonLabel71.Name = "KryptonLabel71"
        Me.KryptonLabel71.Size = New System.Drawing.Size(141, 20)
        Me.KryptonLabel71.TabIndex = 22
        Me.KryptonLabel71.Values.Text = "Přidat novou kategorii"
        Me.KryptonButton4.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton4.Location = New System.Drawing.Point(324, 224)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton4.TabIndex = 19
        Me.KryptonButton4.TabStop = False
        Me.KryptonButton4.Values.Text = "Odstranit"
        Me.KryptonBorderEdge2.AutoSize = False
        Me.KryptonBorderEdge2.Location = New System.Drawing.Point(420, 39)
        Me.KryptonBorderEdge2.Name = "KryptonBorderEdge2"
        Me.KryptonBorderEdge2.Size = New System.Drawing.Size(1, 216)
        Me.KryptonBorderEdge2.Text = "KryptonBorderEdge2"
        Me.KryptonButton5.Location = New System.Drawing.Point(324, 111)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton5.TabIndex = 18
        Me.KryptonButton5.TabStop = False
        Me.KryptonButton5.Values.Text = "Přidat"
        Me.tbAddKategorii.Location = New System.Drawing.Point(130, 114)
        Me.tbAddKategorii.Name = "tbAddKategorii"
        Me.tbAddKategorii.Size = New System.Drawing.Size(188, 20)
        Me.tbAddKategorii.TabIndex = 17
        Me.tbAddKategorii.TabStop = False
        Me.lbKategorie.Location = New System.Drawing.Point(427, 65)
        Me.lbKategorie.Name = "lbKategorie"
        Me.lbKategorie.Size = New System.Drawing.Size(237, 189)
        Me.lbKategorie.Sorted = True
        Me.lbKategorie.TabIndex = 16
        Me.lbKategorie.TabStop = False
        Me.ImageSlider4.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.ImageSlider4.Enabled = False
        Me.ImageSlider4.Images.Add(CType(resources.GetObject("ImageSlider4.Images"), System.Drawing.Image))
        Me.ImageSlider4.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.ImageSlider4.Location = New System.Drawing.Point(14, 39)
        Me.ImageSlider4.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ImageSlider4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ImageSlider4.Name = "ImageSlider4"
        Me.ImageSlider4.ScrollButtonFadeAnimationTime = 500000
        Me.ImageSlider4.Size = New System.Drawing.Size(110, 215)
        Me.ImageSlider4.TabIndex = 5
        Me.ImageSlider4.Text = "ImageSlider1"
        Me.KryptonHeader8.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader8.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader8.Name = "KryptonHeader8"
        Me.KryptonHeader8.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader8.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader8.TabIndex = 0
        Me.KryptonHeader8.Values.Description = ""
        Me.KryptonHeader8.Values.Heading = "Správa kategorií"
        Me.KryptonHeader8.Values.Image = Nothing
        Me.KryptonLabel70.Location = New System.Drawing.Point(130, 39)
        Me.KryptonLabel70.Name = "KryptonLabel70"
        Me.KryptonLabel70.Size = New System.Drawing.Size(284, 36)
        Me.KryptonLabel70.TabIndex = 13
        Me.KryptonLabel70.Values.Text = "Kategorie v seznamu budou k dispozici při výběru." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Nebudete je tak muset vícekrát vypisovat."
        Me.KryptonGroup5.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup5.Name = "KryptonGroup5"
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
        Me.KryptonLinkLabel1.Location = New System.Drawing.Point(275, 118)
        Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
        Me.KryptonLinkLabel1.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel1.TabIndex = 23
        Me.KryptonLinkLabel1.TabStop = False
        Me.KryptonLinkLabel1.Values.Image = My.Resources.Resources._16_info
        Me.KryptonLinkLabel1.Values.Text = ""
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
        Me.KryptonHeader6.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader6.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader6.Name = "KryptonHeader6"
        Me.KryptonHeader6.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader6.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader6.TabIndex = 0
        Me.KryptonHeader6.Values.Description = ""
        Me.KryptonHeader6.Values.Heading = "Možnosti okna"
        Me.KryptonHeader6.Values.Image = Nothing
        Me.KryptonLabel17.Location = New System.Drawing.Point(130, 39)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(122, 20)
        Me.KryptonLabel17.TabIndex = 13
        Me.KryptonLabel17.Values.Text = "Neprůhlednost okna"
        Me.KryptonLabel14.Location = New System.Drawing.Point(130, 117)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(139, 20)
        Me.KryptonLabel14.TabIndex = 20
        Me.KryptonLabel14.Values.Text = "Zapnout grafické efekty"
        Me.chbGrEff.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbGrEff.Location = New System.Drawing.Point(347, 117)
        Me.chbGrEff.Name = "chbGrEff"
        Me.chbGrEff.Size = New System.Drawing.Size(70, 20)
        Me.chbGrEff.TabIndex = 16
        Me.chbGrEff.TabStop = False
        Me.chbGrEff.Text = "Zapnuto"
        Me.chbGrEff.Values.Text = "Zapnuto"
        Me.tbPrůhlednost.BackStyle = CType(20, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.tbPrůhlednost.DrawBackground = True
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
        Me.chbOnTop.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbOnTop.Location = New System.Drawing.Point(347, 65)
        Me.chbOnTop.Name = "chbOnTop"
        Me.chbOnTop.Size = New System.Drawing.Size(70, 20)
        Me.chbOnTop.TabIndex = 14
        Me.chbOnTop.TabStop = False
        Me.chbOnTop.Text = "Zapnuto"
        Me.chbOnTop.Values.Text = "Zapnuto"
        Me.KryptonLabel13.Location = New System.Drawing.Point(130, 91)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(159, 20)
        Me.KryptonLabel13.TabIndex = 19
        Me.KryptonLabel13.Values.Text = "Zobrazit na hlavním panelu"
        Me.chbOnTask.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbOnTask.Location = New System.Drawing.Point(347, 91)
        Me.chbOnTask.Name = "chbOnTask"
        Me.chbOnTask.Size = New System.Drawing.Size(70, 20)
        Me.chbOnTask.TabIndex = 15
        Me.chbOnTask.TabStop = False
        Me.chbOnTask.Text = "Zapnuto"
        Me.chbOnTask.Values.Text = "Zapnuto"
        Me.KryptonLabel16.Location = New System.Drawing.Point(130, 65)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(110, 20)
        Me.KryptonLabel16.TabIndex = 17
        Me.KryptonLabel16.Values.Text = "Okno vždy nahoře"
        Me.XtraTabPage4.Controls.Add(Me.KryptonGroup15)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage4.Text = "Nápověda"
        Me.KryptonGroup15.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup15.Name = "KryptonGroup15"
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonTextBox2)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonHeader15)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonGroup17)
        Me.KryptonGroup15.Size = New System.Drawing.Size(858, 416)
        Me.KryptonGroup15.TabIndex = 15
        Me.KryptonTextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonTextBox2.Location = New System.Drawing.Point(236, 8)
        Me.KryptonTextBox2.Name = "KryptonTextBox2"
        Me.KryptonTextBox2.Size = New System.Drawing.Size(55, 20)
        Me.KryptonTextBox2.TabIndex = 12
        Me.KryptonTextBox2.TabStop = False
        Me.KryptonTextBox2.Visible = False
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
        Me.ButtonSpecAny4.Style = CType(15, ComponentFactory.Krypton.Toolkit.PaletteButtonStyle)
        Me.ButtonSpecAny4.Text = "Otevřít v prohlížeči"
        Me.ButtonSpecAny4.UniqueName = "C21BD11B71494BB5019DE77661DFA3BF"
        Me.KryptonGroup17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup17.Location = New System.Drawing.Point(11, 40)
        Me.KryptonGroup17.Name = "KryptonGroup17"
        Me.KryptonGroup17.Panel.Controls.Add(Me.WebBrowser2)
        Me.KryptonGroup17.Size = New System.Drawing.Size(834, 364)
        Me.KryptonGroup17.TabIndex = 11
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(832, 362)
        Me.WebBrowser2.TabIndex = 10
        Me.WebBrowser2.TabStop = False
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup4)
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup3)
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup2)
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup1)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage10.Text = "O programu"
        Me.KryptonGroup4.Location = New System.Drawing.Point(13, 281)
        Me.KryptonGroup4.Name = "KryptonGroup4"
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonButton1)
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonLabel12)
        Me.KryptonGroup4.Panel.Controls.Add(Me.ImageSlider1)
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonHeader5)
        Me.KryptonGroup4.Size = New System.Drawing.Size(295, 142)
        Me.KryptonGroup4.TabIndex = 7
        Me.KryptonButton1.Location = New System.Drawing.Point(162, 103)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(117, 25)
        Me.KryptonButton1.TabIndex = 11
        Me.KryptonButton1.TabStop = False
        Me.KryptonButton1.Values.Text = "Přejít na web"
        Me.KryptonLabel12.Location = New System.Drawing.Point(128, 41)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(173, 52)
        Me.KryptonLabel12.TabIndex = 10
        Me.KryptonLabel12.Values.Text = "V připadě dotazů, připomínek " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "či problémů využijte prosím " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "webový formulář. " & ""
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
        Me.KryptonHeader5.Dock = System.Windows.Forms.DockStyle.Top
    End Sub

End Class
