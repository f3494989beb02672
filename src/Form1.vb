' Declares the controls and state fields of a Krypton-themed window. The window holds tab pages, a
' browser, a timer, a taskbar jump list, and repeated groups of editors and error labels that
' share two-digit name suffixes. Every control field is Friend WithEvents, so any declaration of
' this Partial class can attach handlers with Handles clauses, and assigning a different control
' to a field moves those handlers to it. The DesignerGenerated attribute makes the VB compiler
' expect the constructor to call InitializeComponent, which creates and places the controls. Each
' field stays Nothing until something assigns it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Obsahuje požadavky na návrháře Windows Forms.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Setting a WithEvents field to Nothing detaches every Handles-bound handler from the old
    ''' control, even if that control stays visible on the form.
    ''' </summary>
    Friend WithEvents KryptonLinkLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLabel15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblOnlineAktivace As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' An XtraTabPage appears only after it is added to an XtraTabControl's TabPages collection,
    ''' and its position in that collection sets its tab order.
    ''' </summary>
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents KryptonGroup15 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonTextBox2 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonHeader15 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    ''' <summary>
    ''' A ButtonSpecAny is not a control by itself; it shows only as a button inside the ButtonSpecs
    ''' collection of a Krypton header, group, form or text box, and clicks arrive through its Click
    ''' event.
    ''' </summary>
    Friend WithEvents ButtonSpecAny4 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents KryptonGroup17 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    ''' <summary>
    ''' WebBrowser hosts an ActiveX browser, so it must be created and used on an STA thread;
    ''' navigation finishes asynchronously, and DocumentCompleted is raised after a page loads.
    ''' </summary>
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    ''' <summary>
    ''' Krypton controls take colors and fonts from this palette only when their Palette property
    ''' references it, so one change here restyles all such controls at once.
    ''' </summary>
    Friend WithEvents KryptonPalette1 As ComponentFactory.Krypton.Toolkit.KryptonPalette
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread only while Enabled is True and the
    ''' message loop runs, so its handler can touch controls without Invoke, but a slow handler
    ''' freezes the window.
    ''' </summary>
    Friend WithEvents timNeaktivováno As System.Windows.Forms.Timer
    Friend WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' Fields sharing a suffix such as 06 are related only by name here; which of them sit inside
    ''' this group is decided when InitializeComponent adds them to its Controls collection.
    ''' </summary>
    Friend WithEvents panA06 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    ''' <summary>
    ''' ImageSlider shows one image at a time from its Images collection and pages through them;
    ''' with an empty collection it shows nothing.
    ''' </summary>
    Friend WithEvents panA06image As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents txNam06 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel45 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel46 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txAdr06 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel47 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txPar06 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel48 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' SelectedIndex on this combo box is -1 while nothing is chosen, so code reading SelectedItem
    ''' must allow for Nothing.
    ''' </summary>
    Friend WithEvents cbKat06 As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonLabel49 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txIko06 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    ''' <summary>
    ''' CheckedChanged fires for programmatic assignments to Checked as well as for clicks, so
    ''' filling this box from stored values also runs its handlers.
    ''' </summary>
    Friend WithEvents chbtnPov06 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents panA05 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents panA05image As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents txNam05 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel37 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel38 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txAdr05 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel42 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txPar05 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel43 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cbKat05 As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonLabel44 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txIko05 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents chbtnPov05 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents panA04 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents panA04image As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents txNam04 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel30 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel31 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txAdr04 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel32 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txPar04 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel33 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cbKat04 As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonLabel34 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel69 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txIko10 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents chbtnPov10 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents panA09 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents panA09image As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents txNam09 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel60 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel61 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txAdr09 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel62 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txPar09 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel63 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cbKat09 As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonLabel64 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txIko09 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents chbtnPov09 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents panA08 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents panA08image As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents txNam08 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel55 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel56 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txAdr08 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel57 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txPar08 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel58 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cbKat08 As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonLabel59 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txIko08 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents chbtnPov08 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents panA07 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents panA07image As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents txNam07 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel50 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel51 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txAdr07 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents txPar07 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel53 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cbKat07 As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonLabel54 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txIko07 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents chbtnPov07 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonLabel52 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ButtonSpecAny2 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Declaration order of these labels has no effect on layout or z-order; both follow the order
    ''' in which InitializeComponent adds controls to their parents.
    ''' </summary>
    Friend WithEvents lblError10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblError09 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblError08 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblError07 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblError06 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblError01 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblError05 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblError02 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblError04 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblError03 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup18 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents ImageSlider4 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonHeader8 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents KryptonLabel70 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonTextBox1 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonButton5 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents tbAddKategorii As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    ''' <summary>
    ''' Items accepts any object and shows it through ToString; adding the same string twice gives
    ''' two entries because the list does not enforce uniqueness.
    ''' </summary>
    Friend WithEvents lbKategorie As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents KryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel74 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel73 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel72 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' KryptonBorderEdge draws only a separator line styled by the palette and takes no input.
    ''' </summary>
    Friend WithEvents KryptonBorderEdge3 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonLabel71 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonBorderEdge2 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    ''' <summary>
    ''' FlowLayoutPanel places children in Controls order and wraps them while WrapContents is True,
    ''' so design-time Location values of its children are ignored.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel

    ''' <summary>
    ''' This field starts as Nothing rather than an empty string. The VB = operator treats Nothing
    ''' as equal to "", but calling a member such as Length or Trim on it before assignment throws
    ''' NullReferenceException.
    ''' </summary>
    Public netverze As String

    ''' <summary>
    ''' Changes to this jump list's categories and tasks reach the taskbar only after Refresh is
    ''' called, and jump lists need a Windows 7 or later taskbar; the field stays Nothing until
    ''' assigned, so callers check before use.
    ''' </summary>
    Public MYjumplist As Microsoft.WindowsAPICodePack.Taskbar.JumpList

    ''' <summary>
    ''' An Image holds GDI+ resources and is not a component, so the components container never
    ''' disposes it; whoever replaces this value decides whether the previous image is disposed.
    ''' </summary>
    Private ikona As System.Drawing.Image
End Class
