Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'KryptonHeader5
        '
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
        Me.KryptonLabel18.Size = New System.Drawing.Size(121, 52)
        Me.KryptonLabel18.TabIndex = 14
        Me.KryptonLabel18.Values.Text = "Gold! CsList" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GCL" & _
            "-0200-0734-013"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(130, 60)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(104, 52)
        Me.KryptonLabel19.TabIndex = 13
        Me.KryptonLabel19.Values.Text = "Název programu:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Verze programu:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Intern" & _
            "í označení:"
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
        Me.nwebbrowser.Visible = False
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
        'tbActOverMail
        '
        Me.tbActOverMail.Enabled = False
        Me.tbActOverMail.Location = New System.Drawing.Point(217, 226)
        Me.tbActOverMail.Name = "tbActOverMail"
        Me.tbActOverMail.Size = New System.Drawing.Size(136, 20)
        Me.tbActOverMail.TabIndex = 1
        Me.tbActOverMail.TabStop = False
        '
        'tbActOverKlic
        '
        Me.tbActOverKlic.Enabled = False
        Me.tbActOverKlic.Location = New System.Drawing.Point(217, 246)
        Me.tbActOverKlic.Mask = "0000-0000-0000-0000"
        Me.tbActOverKlic.Name = "tbActOverKlic"
        Me.tbActOverKlic.Size = New System.Drawing.Size(136, 20)
        Me.tbActOverKlic.TabIndex = 2
        Me.tbActOverKlic.TabStop = False
        Me.tbActOverKlic.Text = "    -    -    -"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel6.Location = New System.Drawing.Point(277, 174)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel6.TabIndex = 12
        Me.KryptonLabel6.Values.Text = "41207"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel7.Location = New System.Drawing.Point(129, 116)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(102, 20)
        Me.KryptonLabel7.TabIndex = 11
        Me.KryptonLabel7.Values.Text = "Offline aktivace"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(129, 246)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(84, 20)
        Me.KryptonLabel10.TabIndex = 7
        Me.KryptonLabel10.Values.Text = "Aktivační klíč:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(129, 67)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(249, 36)
        Me.KryptonLabel5.TabIndex = 9
        Me.KryptonLabel5.Values.Text = "Online aktivace proběhne během pár vteřin." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Není potřeba zadávat emalovou adresu."
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(129, 226)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(42, 20)
        Me.KryptonLabel9.TabIndex = 6
        Me.KryptonLabel9.Values.Text = "Email:"
        '
        'KryptonBorderEdge1
        '
        Me.KryptonBorderEdge1.AutoSize = False
        Me.KryptonBorderEdge1.Location = New System.Drawing.Point(129, 109)
        Me.KryptonBorderEdge1.Name = "KryptonBorderEdge1"
        Me.KryptonBorderEdge1.Size = New System.Drawing.Size(413, 1)
        Me.KryptonBorderEdge1.Text = "KryptonBorderEdge1"
        '
        'btnAktOnline
        '
        Me.btnAktOnline.Enabled = False
        Me.btnAktOnline.Location = New System.Drawing.Point(425, 78)
        Me.btnAktOnline.Name = "btnAktOnline"
        Me.btnAktOnline.Size = New System.Drawing.Size(117, 25)
        Me.btnAktOnline.TabIndex = 0
        Me.btnAktOnline.TabStop = False
        Me.btnAktOnline.Values.Text = "Online aktivace"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel1.Location = New System.Drawing.Point(129, 41)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLabel1.TabIndex = 3
        Me.KryptonLabel1.Values.Text = "Online aktivace"
        '
        'KryptonButton6
        '
        Me.KryptonButton6.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton6.Enabled = False
        Me.KryptonButton6.Location = New System.Drawing.Point(425, 132)
        Me.KryptonButton6.Name = "KryptonButton6"
        Me.KryptonButton6.Size = New System.Drawing.Size(117, 25)
        Me.KryptonButton6.TabIndex = 0
        Me.KryptonButton6.TabStop = False
        Me.KryptonButton6.Values.Text = "Otevřít formulář"
        '
        'SlideAktiv_img
        '
        Me.SlideAktiv_img.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.SlideAktiv_img.Enabled = False
        Me.SlideAktiv_img.Images.Add(CType(resources.GetObject("SlideAktiv_img.Images"), System.Drawing.Image))
        Me.SlideAktiv_img.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.SlideAktiv_img.Location = New System.Drawing.Point(13, 41)
        Me.SlideAktiv_img.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.SlideAktiv_img.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SlideAktiv_img.Name = "SlideAktiv_img"
        Me.SlideAktiv_img.ScrollButtonFadeAnimationTime = 500000
        Me.SlideAktiv_img.Size = New System.Drawing.Size(110, 225)
        Me.SlideAktiv_img.TabIndex = 4
        Me.SlideAktiv_img.Text = "ImageSlider1"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(129, 142)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(382, 52)
        Me.KryptonLabel4.TabIndex = 3
        Me.KryptonLabel4.Values.Text = "Přejděte na aktivační formulář, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kde po vyplnění údajů obdržíte do emailové schránky aktivač" & _
            "ní data. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Jako ID programu zadejte:"
        '
        'KryptonHeader3
        '
        Me.KryptonHeader3.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader3.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader3.Name = "KryptonHeader3"
        Me.KryptonHeader3.Size = New System.Drawing.Size(554, 30)
        Me.KryptonHeader3.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader3.TabIndex = 0
        Me.KryptonHeader3.Values.Description = "Aktivace odemkne všechny funkce"
        Me.KryptonHeader3.Values.Heading = "Aktivace"
        Me.KryptonHeader3.Values.Image = Nothing
        '
        'lblOnlineAktivace
        '
        Me.lblOnlineAktivace.AutoSize = False
        Me.lblOnlineAktivace.Location = New System.Drawing.Point(428, 80)
        Me.lblOnlineAktivace.Name = "lblOnlineAktivace"
        Me.lblOnlineAktivace.Size = New System.Drawing.Size(110, 21)
        Me.lblOnlineAktivace.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.lblOnlineAktivace.TabIndex = 15
        Me.lblOnlineAktivace.Values.Text = "Ověřování klíče"
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.Location = New System.Drawing.Point(12, 143)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.btnAktualizovat)
        Me.KryptonGroup1.Panel.Controls.Add(Me.lblAktualizovat)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel11)
        Me.KryptonGroup1.Panel.Controls.Add(Me.SlideAktual_img)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonHeader2)
        Me.KryptonGroup1.Size = New System.Drawing.Size(295, 132)
        Me.KryptonGroup1.TabIndex = 4
        '
        'btnAktualizovat
        '
        Me.btnAktualizovat.Location = New System.Drawing.Point(163, 93)
        Me.btnAktualizovat.Name = "btnAktualizovat"
        Me.btnAktualizovat.Size = New System.Drawing.Size(117, 25)
        Me.btnAktualizovat.TabIndex = 11
        Me.btnAktualizovat.TabStop = False
        Me.btnAktualizovat.Values.Text = "Aktualizovat"
        Me.btnAktualizovat.Visible = False
        '
        'lblAktualizovat
        '
        Me.lblAktualizovat.Location = New System.Drawing.Point(129, 67)
        Me.lblAktualizovat.Name = "lblAktualizovat"
        Me.lblAktualizovat.Size = New System.Drawing.Size(158, 20)
        Me.lblAktualizovat.TabIndex = 10
        Me.lblAktualizovat.Values.Text = "Probíhá hledání nové verze"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel11.Location = New System.Drawing.Point(129, 41)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(129, 20)
        Me.KryptonLabel11.TabIndex = 5
        Me.KryptonLabel11.Values.Text = "Kontrola aktualizace"
        '
        'SlideAktual_img
        '
        Me.SlideAktual_img.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.SlideAktual_img.Enabled = False
        Me.SlideAktual_img.Images.Add(CType(resources.GetObject("SlideAktual_img.Images"), System.Drawing.Image))
        Me.SlideAktual_img.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.SlideAktual_img.Location = New System.Drawing.Point(13, 41)
        Me.SlideAktual_img.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.SlideAktual_img.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SlideAktual_img.Name = "SlideAktual_img"
        Me.SlideAktual_img.ScrollButtonFadeAnimationTime = 500000
        Me.SlideAktual_img.Size = New System.Drawing.Size(110, 77)
        Me.SlideAktual_img.TabIndex = 4
        Me.SlideAktual_img.Text = "ImageSlider1"
        '
        'KryptonHeader2
        '
        Me.KryptonHeader2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader2.Name = "KryptonHeader2"
        Me.KryptonHeader2.Size = New System.Drawing.Size(293, 30)
        Me.KryptonHeader2.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader2.TabIndex = 0
        Me.KryptonHeader2.Values.Description = ""
        Me.KryptonHeader2.Values.Heading = "Aktualizace"
        Me.KryptonHeader2.Values.Image = Nothing
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Location = New System.Drawing.Point(164, 3)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(21, 25)
        Me.KryptonButton2.TabIndex = 0
        Me.KryptonButton2.Values.Text = "KryptonButton2"
        Me.KryptonButton2.Visible = False
        '
        'panStavProgramu
        '
        Me.panStavProgramu.Location = New System.Drawing.Point(670, 1)
        Me.panStavProgramu.Name = "panStavProgramu"
        '
        'panStavProgramu.Panel
        '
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
        '
        'btnVyřešit
        '
        Me.btnVyřešit.Enabled = False
        Me.btnVyřešit.Location = New System.Drawing.Point(13, 116)
        Me.btnVyřešit.Name = "btnVyřešit"
        Me.btnVyřešit.Size = New System.Drawing.Size(186, 25)
        Me.btnVyřešit.TabIndex = 0
        Me.btnVyřešit.Values.Text = "Vyřešit objevené problémy"
        '
        'SlideAktivace
        '
        Me.SlideAktivace.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SlideAktivace.Enabled = False
        Me.SlideAktivace.Images.Add(CType(resources.GetObject("SlideAktivace.Images"), System.Drawing.Image))
        Me.SlideAktivace.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.SlideAktivace.Location = New System.Drawing.Point(109, 52)
        Me.SlideAktivace.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.SlideAktivace.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SlideAktivace.Name = "SlideAktivace"
        Me.SlideAktivace.ScrollButtonFadeAnimationTime = 5000
        Me.SlideAktivace.Size = New System.Drawing.Size(90, 58)
        Me.SlideAktivace.TabIndex = 8
        Me.SlideAktivace.Text = "ImageSlider1"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel2.Location = New System.Drawing.Point(109, 32)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel2.TabIndex = 7
        Me.KryptonLabel2.Values.Text = "Aktivace"
        '
        'SlideAktualizace
        '
        Me.SlideAktualizace.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.SlideAktualizace.Enabled = False
        Me.SlideAktualizace.Images.Add(CType(resources.GetObject("SlideAktualizace.Images"), System.Drawing.Image))
        Me.SlideAktualizace.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.SlideAktualizace.Location = New System.Drawing.Point(13, 52)
        Me.SlideAktualizace.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.SlideAktualizace.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SlideAktualizace.Name = "SlideAktualizace"
        Me.SlideAktualizace.ScrollButtonFadeAnimationTime = 500000
        Me.SlideAktualizace.Size = New System.Drawing.Size(90, 58)
        Me.SlideAktualizace.TabIndex = 4
        Me.SlideAktualizace.Text = "ImageSlider1"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel3.Location = New System.Drawing.Point(13, 32)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(94, 20)
        Me.KryptonLabel3.TabIndex = 4
        Me.KryptonLabel3.Values.Text = "Aktuální verze"
        '
        'KryptonHeader1
        '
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
        '
        'ButtonSpecAny1
        '
        Me.ButtonSpecAny1.Image = CType(resources.GetObject("ButtonSpecAny1.Image"), System.Drawing.Image)
        Me.ButtonSpecAny1.UniqueName = "C080CD0C46714230D082D8A9BD86E1AB"
        '
        'timAktualizace
        '
        Me.timAktualizace.Enabled = True
        Me.timAktualizace.Interval = 2500
        '
        'timStavProgramu
        '
        Me.timStavProgramu.Interval = 2000
        '
        'timOProgramu
        '
        Me.timOProgramu.Interval = 2000
        '
        'timNeaktivováno
        '
        Me.timNeaktivováno.Interval = 1500
        '
        'KryptonTextBox1
        '
        Me.KryptonTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonTextBox1.Multiline = True
        Me.KryptonTextBox1.Name = "KryptonTextBox1"
        Me.KryptonTextBox1.Size = New System.Drawing.Size(100, 0)
        Me.KryptonTextBox1.TabIndex = 6
        Me.KryptonTextBox1.Text = "KryptonTextBox1"
        '
        'Form1
        '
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
        Me.Text = "Gold! CsList 2"
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.KryptonGroup11.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup11.Panel.ResumeLayout(False)
        Me.KryptonGroup11.Panel.PerformLayout()
        CType(Me.KryptonGroup11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup11.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.panA01.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA01.Panel.ResumeLayout(False)
        Me.panA01.Panel.PerformLayout()
        CType(Me.panA01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA01.ResumeLayout(False)
        CType(Me.cbKat01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panA02.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA02.Panel.ResumeLayout(False)
        Me.panA02.Panel.PerformLayout()
        CType(Me.panA02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA02.ResumeLayout(False)
        CType(Me.cbKat02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panA03.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA03.Panel.ResumeLayout(False)
        Me.panA03.Panel.PerformLayout()
        CType(Me.panA03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA03.ResumeLayout(False)
        CType(Me.cbKat03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panA04.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA04.Panel.ResumeLayout(False)
        Me.panA04.Panel.PerformLayout()
        CType(Me.panA04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA04.ResumeLayout(False)
        CType(Me.cbKat04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panA05.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA05.Panel.ResumeLayout(False)
        Me.panA05.Panel.PerformLayout()
        CType(Me.panA05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA05.ResumeLayout(False)
        CType(Me.cbKat05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panA06.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA06.Panel.ResumeLayout(False)
        Me.panA06.Panel.PerformLayout()
        CType(Me.panA06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA06.ResumeLayout(False)
        CType(Me.cbKat06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panA07.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA07.Panel.ResumeLayout(False)
        Me.panA07.Panel.PerformLayout()
        CType(Me.panA07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA07.ResumeLayout(False)
        CType(Me.cbKat07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panA08.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA08.Panel.ResumeLayout(False)
        Me.panA08.Panel.PerformLayout()
        CType(Me.panA08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA08.ResumeLayout(False)
        CType(Me.cbKat08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panA09.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA09.Panel.ResumeLayout(False)
        Me.panA09.Panel.PerformLayout()
        CType(Me.panA09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA09.ResumeLayout(False)
        CType(Me.cbKat09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panA10.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA10.Panel.ResumeLayout(False)
        Me.panA10.Panel.PerformLayout()
        CType(Me.panA10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panA10.ResumeLayout(False)
        CType(Me.cbKat10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage9.ResumeLayout(False)
        CType(Me.KryptonGroup18.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup18.Panel.ResumeLayout(False)
        Me.KryptonGroup18.Panel.PerformLayout()
        CType(Me.KryptonGroup18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup18.ResumeLayout(False)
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
        Me.ResumeLayout(False)

    End Sub
End Class
