' Stand-in for Microsoft.WindowsAPICodePack (Taskbar, Shell). The Windows taskbar is the host that
' isn't here: Refresh writes the jump list to jumplist.txt in the program's folder instead, each
' category under its name in brackets, then one line a link: title, target, arguments and icon,
' separated by tabs. Each Refresh replaces the previous file.
Imports System.IO

Namespace Microsoft.WindowsAPICodePack.Shell
    Public Structure IconReference
        Public ReadOnly Property ModuleName As String
        Public ReadOnly Property ResourceId As Integer

        Public Sub New(refPath As String, refResourceId As Integer)
            If String.IsNullOrEmpty(refPath) Then Throw New ArgumentNullException(NameOf(refPath))
            ModuleName = refPath
            ResourceId = refResourceId
        End Sub
    End Structure
End Namespace

Namespace Microsoft.WindowsAPICodePack.Taskbar

    Public Class JumpListLink
        Public Property Path As String
        Public Property Title As String
        Public Property Arguments As String
        Public Property IconReference As Shell.IconReference

        Public Sub New(pathValue As String, titleValue As String)
            If String.IsNullOrEmpty(pathValue) Then Throw New ArgumentNullException(NameOf(pathValue))
            Path = pathValue
            Title = titleValue
        End Sub
    End Class

    Public Class JumpListCustomCategory
        Public ReadOnly Property Name As String
        Friend ReadOnly Property Links As New List(Of JumpListLink)

        Public Sub New(categoryName As String)
            Name = categoryName
        End Sub

        Public Sub AddJumpListItems(ParamArray items As JumpListLink())
            Links.AddRange(items)
        End Sub
    End Class

    Public Class JumpList
        Private ReadOnly categories As New List(Of JumpListCustomCategory)

        Private Sub New()
        End Sub

        Public Shared Function CreateJumpList() As JumpList
            Return New JumpList()
        End Function

        Public Sub AddCustomCategories(ParamArray customCategories As JumpListCustomCategory())
            categories.AddRange(customCategories)
        End Sub

        ''' <summary>Publishes the categories that hold links, as the taskbar would show them.</summary>
        Public Sub Refresh()
            Dim lines As New List(Of String)
            For Each category In categories.Where(Function(c) c.Links.Count > 0)
                lines.Add("[" & category.Name & "]")
                For Each link In category.Links
                    Dim icon = If(link.IconReference.ModuleName Is Nothing, "", link.IconReference.ModuleName & "," & link.IconReference.ResourceId)
                    lines.Add(String.Join(vbTab, link.Title, link.Path, link.Arguments, icon))
                Next
            Next
            File.WriteAllLines(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "jumplist.txt"), lines)
        End Sub
    End Class

End Namespace
