' Stand-in for DevExpress XtraTab and XtraEditors, which no registry serves here. Only the members
' that the program calls: the tab control is a Windows Forms TabControl whose pages can be hidden,
' and the image slider shows one image of its Images at a time.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace DevExpress.LookAndFeel
    Public Class UserLookAndFeel
        Public Property SkinName As String
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class
End Namespace

Namespace DevExpress.Utils.Drawing
    Public Enum ImageLayoutMode
        MiddleCenter
    End Enum
End Namespace

Namespace DevExpress.XtraTab

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public ReadOnly Property LookAndFeel As New Global.DevExpress.LookAndFeel.UserLookAndFeel
        Public Property PaintStyleName As String

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return CType(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A tab page; PageVisible = False takes it off its tab control.</summary>
    Public Class XtraTabPage
        Inherits TabPage

        Private visiblePage As Boolean = True

        Public Property PageVisible As Boolean
            Get
                Return visiblePage
            End Get
            Set(value As Boolean)
                visiblePage = value
                Dim tabs = TryCast(Parent, TabControl)
                If Not value AndAlso tabs IsNot Nothing Then tabs.TabPages.Remove(Me)
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Class ImageCollection
        Inherits Collection(Of Image)

        Private ReadOnly owner As ImageSlider

        Public Sub New(owner As ImageSlider)
            Me.owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Image)
            MyBase.InsertItem(index, item)
            If owner.Image Is Nothing Then owner.Image = item
        End Sub
    End Class

    ''' <summary>Shows one image of Images at a time, the first until SlideNext moves on.</summary>
    Public Class ImageSlider
        Inherits PictureBox

        Private current As Integer

        Public ReadOnly Property Images As ImageCollection
        Public ReadOnly Property LookAndFeel As New Global.DevExpress.LookAndFeel.UserLookAndFeel
        Public Property ScrollButtonFadeAnimationTime As Integer

        Public Sub New()
            Images = New ImageCollection(Me)
            SizeMode = PictureBoxSizeMode.CenterImage
        End Sub

        Public Property LayoutMode As Global.DevExpress.Utils.Drawing.ImageLayoutMode

        Public Sub SlideNext()
            If current < Images.Count - 1 Then current += 1
            If Images.Count > 0 Then Image = Images(current)
        End Sub
    End Class

End Namespace
