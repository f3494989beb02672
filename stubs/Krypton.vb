' Stand-in for ComponentFactory.Krypton.Toolkit, which no registry serves here. Only the members that
' the program calls: each Krypton control is the matching Windows Forms control doing its real work
' (Values.Text is its Text, Values.Image its image); the palette and the manager keep what is set.
Imports System.ComponentModel

Namespace ComponentFactory.Krypton.Toolkit

    Public Enum ButtonStyle
        Custom1
    End Enum

    Public Enum LabelStyle
        NormalControl
        BoldControl
        ItalicControl
        NormalPanel
        TitlePanel
    End Enum

    Public Enum PaletteBackStyle
        ControlClient
    End Enum

    Public Enum PaletteButtonStyle
        Standalone
    End Enum

    Public Enum PaletteColorStyle
        Dashed
    End Enum

    <Flags()> Public Enum PaletteDrawBorders
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Enum PaletteModeManager
        Custom
    End Enum

    Public Enum PaletteRelativeAlign
        Center
        Far
    End Enum

    Public Enum PaletteTrackBarSize
        Small
    End Enum

    ''' <summary>Background colours; Color1 paints the owning control.</summary>
    Public Class PaletteBack
        Private ReadOnly owner As Control
        Private color As Color = Color.Empty

        Public Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Public Property Color1 As Color
            Get
                Return color
            End Get
            Set(value As Color)
                color = value
                If owner IsNot Nothing AndAlso Not value.IsEmpty Then owner.BackColor = value
            End Set
        End Property

        Public Property Color2 As Color
        Public Property ColorStyle As PaletteColorStyle
    End Class

    Public Class PaletteBorder
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property DrawBorders As PaletteDrawBorders
        Public Property Rounding As Integer
    End Class

    Public Class PaletteText
        Public Property MultiLineH As PaletteRelativeAlign
        Public Property TextH As PaletteRelativeAlign
    End Class

    Public Class PaletteState
        Public ReadOnly Property Back As PaletteBack
        Public ReadOnly Property Border As New PaletteBorder
        Public ReadOnly Property ShortText As New PaletteText

        Public Sub New(Optional owner As Control = Nothing)
            Back = New PaletteBack(owner)
        End Sub
    End Class

    Public Class PaletteStyle
        Public ReadOnly Property StateCommon As New PaletteState
        Public ReadOnly Property StateNormal As New PaletteState
        Public ReadOnly Property StateTracking As New PaletteState
        Public ReadOnly Property StateCheckedNormal As New PaletteState
        Public ReadOnly Property StateCheckedTracking As New PaletteState
        Public ReadOnly Property OverrideDefault As New PaletteState
        Public ReadOnly Property OverrideFocus As New PaletteState
    End Class

    Public Class PaletteStyles
        Public ReadOnly Property ButtonCommon As New PaletteStyle
        Public ReadOnly Property ButtonCustom1 As New PaletteStyle
        Public ReadOnly Property FormCommon As New PaletteStyle
        Public ReadOnly Property HeaderCommon As New PaletteStyle
        Public ReadOnly Property HeaderForm As New PaletteStyle
    End Class

    Public Class KryptonPalette
        Inherits Component

        Public ReadOnly Property ButtonStyles As New PaletteStyles
        Public ReadOnly Property FormStyles As New PaletteStyles
        Public ReadOnly Property HeaderStyles As New PaletteStyles
        Public ReadOnly Property Common As New PaletteStyle

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class GlobalStrings
        Public Property Yes As String = "Yes"
        Public Property No As String = "No"
    End Class

    Public Class KryptonManager
        Inherits Component

        Public Property GlobalPalette As KryptonPalette
        Public Property GlobalPaletteMode As PaletteModeManager
        Public ReadOnly Property GlobalStrings As New GlobalStrings

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    ''' <summary>Text and image of a label, button or check box.</summary>
    Public Class ContentValues
        Private ReadOnly owner As Control

        Public Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Public Property Text As String
            Get
                Return owner.Text
            End Get
            Set(value As String)
                owner.Text = value
            End Set
        End Property

        Public Property Image As Image
            Get
                If TypeOf owner Is Label Then Return DirectCast(owner, Label).Image
                Return DirectCast(owner, ButtonBase).Image
            End Get
            Set(value As Image)
                If TypeOf owner Is Label Then
                    DirectCast(owner, Label).Image = value
                    DirectCast(owner, Label).ImageAlign = ContentAlignment.MiddleLeft
                    DirectCast(owner, Label).TextAlign = ContentAlignment.MiddleRight
                Else
                    DirectCast(owner, ButtonBase).Image = value
                End If
            End Set
        End Property
    End Class

    ''' <summary>A form whose Load comes once, as on Windows; mono raises it again when the window is remade.</summary>
    Public Class KryptonForm
        Inherits Form

        Private loaded As Boolean

        Protected Overrides Sub OnLoad(e As EventArgs)
            If loaded Then Return
            loaded = True
            MyBase.OnLoad(e)
        End Sub
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A bordered group; its Panel holds the children.</summary>
    Public Class KryptonGroup
        Inherits KryptonPanel

        Public ReadOnly Property Panel As New KryptonPanel With {.Dock = DockStyle.Fill}
        Public ReadOnly Property StateCommon As New PaletteState

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            Controls.Add(Panel)
        End Sub
    End Class

    Public Class ButtonSpecAny
        Inherits Component

        Friend ReadOnly Button As New Button With {.AutoSize = True, .Dock = DockStyle.Right}

        Public Event Click As EventHandler

        Public Sub New()
            AddHandler Button.Click, Sub(sender, e) RaiseEvent Click(Me, e)
        End Sub

        Public Property Text As String
            Get
                Return Button.Text
            End Get
            Set(value As String)
                Button.Text = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return Button.Image
            End Get
            Set(value As Image)
                Button.Image = value
            End Set
        End Property

        Public Property Style As PaletteButtonStyle
        Public Property UniqueName As String
    End Class

    Public Class ButtonSpecCollection
        Inherits List(Of ButtonSpecAny)

        Private ReadOnly owner As Control

        Public Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Public Overloads Sub AddRange(specs As ButtonSpecAny())
            MyBase.AddRange(specs)
            For Each spec In specs
                owner.Controls.Add(spec.Button)
            Next
        End Sub
    End Class

    Public Class HeaderValues
        Private ReadOnly owner As KryptonHeader
        Private headingText As String = ""
        Private descriptionText As String = ""

        Public Sub New(owner As KryptonHeader)
            Me.owner = owner
        End Sub

        Public Property Heading As String
            Get
                Return headingText
            End Get
            Set(value As String)
                headingText = value
                owner.Text = (headingText & "   " & descriptionText).Trim()
            End Set
        End Property

        Public Property Description As String
            Get
                Return descriptionText
            End Get
            Set(value As String)
                descriptionText = value
                owner.Text = (headingText & "   " & descriptionText).Trim()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return owner.Image
            End Get
            Set(value As Image)
                owner.Image = value
            End Set
        End Property
    End Class

    ''' <summary>A heading bar with its button specs as buttons on the right.</summary>
    Public Class KryptonHeader
        Inherits Label

        Public ReadOnly Property Values As HeaderValues
        Public ReadOnly Property ButtonSpecs As ButtonSpecCollection
        Public ReadOnly Property StateCommon As New PaletteState

        Public Sub New()
            Values = New HeaderValues(Me)
            ButtonSpecs = New ButtonSpecCollection(Me)
            TextAlign = ContentAlignment.MiddleLeft
            Font = New Font(Font, FontStyle.Bold)
        End Sub
    End Class

    Public Class KryptonLabel
        Inherits Label

        Public ReadOnly Property Values As ContentValues
        Public ReadOnly Property StateCommon As New PaletteState
        Public Property LabelStyle As LabelStyle

        Public Sub New()
            Values = New ContentValues(Me)
            AutoSize = True
        End Sub

        ''' <summary>The image and the text side by side, as the real label lays them out.</summary>
        Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
            Dim size = MyBase.GetPreferredSize(proposedSize)
            If Image Is Nothing Then Return size
            Return New Size(size.Width + Image.Width, Math.Max(size.Height, Image.Height))
        End Function
    End Class

    Public Class KryptonLinkLabel
        Inherits KryptonLabel

        Public Event LinkClicked As EventHandler

        Public Sub New()
            Cursor = Cursors.Hand
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent LinkClicked(Me, e)
        End Sub
    End Class

    Public Class KryptonButton
        Inherits Button

        Public ReadOnly Property Values As ContentValues
        Public Property ButtonStyle As ButtonStyle

        Public Sub New()
            Values = New ContentValues(Me)
        End Sub
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox

        Public ReadOnly Property Values As ContentValues
        Public Property LabelStyle As LabelStyle

        Public Sub New()
            Values = New ContentValues(Me)
        End Sub
    End Class

    Public Class KryptonTextBox
        Inherits TextBox

        Public ReadOnly Property StateCommon As PaletteState

        Public Sub New()
            StateCommon = New PaletteState(Me)
        End Sub
    End Class

    Public Class KryptonMaskedTextBox
        Inherits MaskedTextBox
    End Class

    Public Class KryptonComboBox
        Inherits ComboBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonListBox
        Inherits ListBox
    End Class

    Public Class KryptonTrackBar
        Inherits TrackBar

        Public Property BackStyle As PaletteBackStyle
        Public Property DrawBackground As Boolean
        Public Property TrackBarSize As PaletteTrackBarSize

        ''' <summary>Keeps the designer's size; mono's TrackBar sizes itself 45 px high.</summary>
        Public Sub New()
            AutoSize = False
        End Sub
    End Class

    Public Class KryptonBorderEdge
        Inherits Label

        Public Sub New()
            BackColor = SystemColors.ControlDark
        End Sub
    End Class

    ''' <summary>A modal box with the text and an OK button, the only buttons the program asks for, sized to fit the text.</summary>
    Public NotInheritable Class KryptonMessageBox
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Using box As New KryptonForm With {.Text = caption,
                    .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterParent,
                    .MinimizeBox = False, .MaximizeBox = False, .ShowInTaskbar = False}
                Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Dock = DockStyle.Bottom, .Height = 30}
                Dim label As New Label With {.Text = text, .Padding = New Padding(12), .Dock = DockStyle.Fill}
                Dim textSize = TextRenderer.MeasureText(text, label.Font)
                box.ClientSize = New Size(Math.Max(textSize.Width + 40, 240), textSize.Height + 24 + ok.Height + 8)
                box.Controls.Add(label)
                box.Controls.Add(ok)
                box.AcceptButton = ok
                Return box.ShowDialog()
            End Using
        End Function
    End Class

End Namespace
