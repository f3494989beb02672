Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports ComponentFactory.Krypton.Toolkit
Imports Microsoft.WindowsAPICodePack.Shell
Partial Public Class Form1
    Inherits KryptonForm


#Region "List 01 - 05"

    ''' <summary>As txAdr07_TextChanged to txAdr10_TextChanged do, for the field that raised it.</summary>
    Private Sub txAdr_TextChanged(sender As System.Object, e As System.EventArgs) Handles txAdr01.TextChanged, _
        txAdr02.TextChanged, txAdr03.TextChanged, txAdr04.TextChanged, txAdr05.TextChanged, txAdr06.TextChanged
        Dim pole As KryptonTextBox = sender
        If pole.Text.Length = 0 Then Exit Sub
        Dim existuje As Boolean = My.Computer.FileSystem.FileExists(pole.Text) Or My.Computer.FileSystem.DirectoryExists(pole.Text)
        pole.StateCommon.Back.Color1 = If(existuje, Color.Honeydew, Color.LavenderBlush)
    End Sub

    ''' <summary>As txIko06_TextChanged to txIko10_TextChanged do, for the field that raised it.</summary>
    Private Sub txIko_TextChanged(sender As System.Object, e As System.EventArgs) Handles txIko01.TextChanged, _
        txIko02.TextChanged, txIko03.TextChanged, txIko04.TextChanged, txIko05.TextChanged
        Dim pole As KryptonTextBox = sender
        Dim náhled As DevExpress.XtraEditors.Controls.ImageSlider = Prvek("panA", pole.Name.Substring(5) & "image")
        Dim oldColor = pole.StateCommon.Back.Color1
        If pole.Text.Length = 0 Then Exit Sub
        If Not pole.Text.EndsWith(".exe") And Not pole.Text.EndsWith(".ico") Then
            pole.StateCommon.Back.Color1 = Color.LavenderBlush
            náhled.Images.Add(My.Resources.point_header)
        ElseIf Not My.Computer.FileSystem.FileExists(pole.Text) Then
            pole.StateCommon.Back.Color1 = Color.LavenderBlush
            If oldColor <> Color.LavenderBlush Then náhled.Images.Add(My.Resources.point_header)
        Else
            pole.StateCommon.Back.Color1 = Color.Honeydew
            náhled.Images.Add(Me.iconimage(pole.Text, 50, 50))
        End If
        náhled.SlideNext()
    End Sub
#End Region

#Region "List 06"


    Private Sub txIko06_TextChanged(sender As System.Object, e As System.EventArgs) Handles txIko06.TextChanged

        With txIko06
            Dim oldColor = .StateCommon.Back.Color1
            If .Text.Length = 0 Then
                Exit Sub
            Else
                Try
                    If .Text.Substring(.Text.Length - 4, 4) = ".exe" Or .Text.Substring(.Text.Length - 4, 4) = ".ico" Then
                    Else
                        .StateCommon.Back.Color1 = Color.LavenderBlush
                        panA06image.Images.Add(My.Resources.point_header)
                        panA06image.SlideNext()
                        Exit Sub
                    End If
                Catch ex As Exception
                End Try
                If Not My.Computer.FileSystem.FileExists(.Text) Then
                    .StateCommon.Back.Color1 = Color.LavenderBlush
                    If oldColor <> .StateCommon.Back.Color1 Then
                        panA06image.Images.Add(My.Resources.point_header)
                    End If
                Else
                    .StateCommon.Back.Color1 = Color.Honeydew
                    Try
                        panA06image.Images.Add(Me.iconimage(.Text, 50, 50))
                    Catch ex As Exception
                    End Try
                End If
            End If
            panA06image.SlideNext()

        End With
    End Sub

    Private Sub txAdr07_TextChanged(sender As System.Object, e As System.EventArgs) Handles txAdr07.TextChanged
        With txAdr07
            If .Text.Length = 0 Then
                Exit Sub
            End If
            If Not My.Computer.FileSystem.FileExists(.Text) And Not My.Computer.FileSystem.DirectoryExists(.Text) Then
                .StateCommon.Back.Color1 = Color.LavenderBlush
            Else
                .StateCommon.Back.Color1 = Color.Honeydew
            End If
        End With
    End Sub
#End Region

#Region "List 07"


    Private Sub txIko07_TextChanged(sender As System.Object, e As System.EventArgs) Handles txIko07.TextChanged

        With txIko07
            Dim oldColor = .StateCommon.Back.Color1
            If .Text.Length = 0 Then
                Exit Sub
            Else
                Try
                    If .Text.Substring(.Text.Length - 4, 4) = ".exe" Or .Text.Substring(.Text.Length - 4, 4) = ".ico" Then
                    Else
                        .StateCommon.Back.Color1 = Color.LavenderBlush
                        panA07image.Images.Add(My.Resources.point_header)
                        panA07image.SlideNext()
                        Exit Sub
                    End If
                Catch ex As Exception
                End Try
                If Not My.Computer.FileSystem.FileExists(.Text) Then
                    .StateCommon.Back.Color1 = Color.LavenderBlush
                    If oldColor <> .StateCommon.Back.Color1 Then
                        panA07image.Images.Add(My.Resources.point_header)
                    End If
                Else
                    .StateCommon.Back.Color1 = Color.Honeydew
                    Try
                        panA07image.Images.Add(Me.iconimage(.Text, 50, 50))
                    Catch ex As Exception
                    End Try
                End If
            End If
            panA07image.SlideNext()

        End With
    End Sub

    Private Sub txAdr08_TextChanged(sender As System.Object, e As System.EventArgs) Handles txAdr08.TextChanged
        With txAdr08
            If .Text.Length = 0 Then
                Exit Sub
            End If
            If Not My.Computer.FileSystem.FileExists(.Text) And Not My.Computer.FileSystem.DirectoryExists(.Text) Then
                .StateCommon.Back.Color1 = Color.LavenderBlush
            Else
                .StateCommon.Back.Color1 = Color.Honeydew
            End If
        End With
    End Sub
#End Region

#Region "List 08"


    Private Sub txIko08_TextChanged(sender As System.Object, e As System.EventArgs) Handles txIko08.TextChanged

        With txIko08
            Dim oldColor = .StateCommon.Back.Color1
            If .Text.Length = 0 Then
                Exit Sub
            Else
                Try
                    If .Text.Substring(.Text.Length - 4, 4) = ".exe" Or .Text.Substring(.Text.Length - 4, 4) = ".ico" Then
                    Else
                        .StateCommon.Back.Color1 = Color.LavenderBlush
                        panA08image.Images.Add(My.Resources.point_header)
                        panA08image.SlideNext()
                        Exit Sub
                    End If
                Catch ex As Exception
                End Try
                If Not My.Computer.FileSystem.FileExists(.Text) Then
                    .StateCommon.Back.Color1 = Color.LavenderBlush
                    If oldColor <> .StateCommon.Back.Color1 Then
                        panA08image.Images.Add(My.Resources.point_header)
                    End If
                Else
                    .StateCommon.Back.Color1 = Color.Honeydew
                    Try
                        panA08image.Images.Add(Me.iconimage(.Text, 50, 50))
                    Catch ex As Exception
                    End Try
                End If
            End If
            panA08image.SlideNext()

        End With
    End Sub

    Private Sub txAdr09_TextChanged(sender As System.Object, e As System.EventArgs) Handles txAdr09.TextChanged
        With txAdr09
            If .Text.Length = 0 Then
                Exit Sub
            End If
            If Not My.Computer.FileSystem.FileExists(.Text) And Not My.Computer.FileSystem.DirectoryExists(.Text) Then
                .StateCommon.Back.Color1 = Color.LavenderBlush
            Else
                .StateCommon.Back.Color1 = Color.Honeydew
            End If
        End With
    End Sub
#End Region

#Region "List 09"


    Private Sub txIko09_TextChanged(sender As System.Object, e As System.EventArgs) Handles txIko09.TextChanged

        With txIko09
            Dim oldColor = .StateCommon.Back.Color1
            If .Text.Length = 0 Then
                Exit Sub
            Else
                Try
                    If .Text.Substring(.Text.Length - 4, 4) = ".exe" Or .Text.Substring(.Text.Length - 4, 4) = ".ico" Then
                    Else
                        .StateCommon.Back.Color1 = Color.LavenderBlush
                        panA09image.Images.Add(My.Resources.point_header)
                        panA09image.SlideNext()
                        Exit Sub
                    End If
                Catch ex As Exception
                End Try
                If Not My.Computer.FileSystem.FileExists(.Text) Then
                    .StateCommon.Back.Color1 = Color.LavenderBlush
                    If oldColor <> .StateCommon.Back.Color1 Then
                        panA09image.Images.Add(My.Resources.point_header)
                    End If
                Else
                    .StateCommon.Back.Color1 = Color.Honeydew
                    Try
                        panA09image.Images.Add(Me.iconimage(.Text, 50, 50))
                    Catch ex As Exception
                    End Try
                End If
            End If
            panA09image.SlideNext()

        End With
    End Sub

    Private Sub txAdr10_TextChanged(sender As System.Object, e As System.EventArgs) Handles txAdr10.TextChanged
        With txAdr10
            If .Text.Length = 0 Then
                Exit Sub
            End If
            If Not My.Computer.FileSystem.FileExists(.Text) And Not My.Computer.FileSystem.DirectoryExists(.Text) Then
                .StateCommon.Back.Color1 = Color.LavenderBlush
            Else
                .StateCommon.Back.Color1 = Color.Honeydew
            End If
        End With
    End Sub
#End Region

#Region "List 10"


    Private Sub txIko10_TextChanged(sender As System.Object, e As System.EventArgs) Handles txIko10.TextChanged

        With txIko10
            Dim oldColor = .StateCommon.Back.Color1
            If .Text.Length = 0 Then
                Exit Sub
            Else
                Try
                    If .Text.Substring(.Text.Length - 4, 4) = ".exe" Or .Text.Substring(.Text.Length - 4, 4) = ".ico" Then
                    Else
                        .StateCommon.Back.Color1 = Color.LavenderBlush
                        panA10image.Images.Add(My.Resources.point_header)
                        panA10image.SlideNext()
                        Exit Sub
                    End If
                Catch ex As Exception
                End Try
                If Not My.Computer.FileSystem.FileExists(.Text) Then
                    .StateCommon.Back.Color1 = Color.LavenderBlush
                    If oldColor <> .StateCommon.Back.Color1 Then
                        panA10image.Images.Add(My.Resources.point_header)
                    End If
                Else
                    .StateCommon.Back.Color1 = Color.Honeydew
                    Try
                        panA10image.Images.Add(Me.iconimage(.Text, 50, 50))
                    Catch ex As Exception
                    End Try
                End If
            End If
            panA10image.SlideNext()

        End With
    End Sub
#End Region

    Public Function iconimage(ByVal path As String, width As Integer, height As Integer) As Image
        Try
            iconimage = Icon.ExtractAssociatedIcon(path).ToBitmap
            iconimage = New Bitmap(iconimage, width, height)
            ikona = iconimage
        Catch ex As Exception
        End Try
    End Function

    Public Function getShortcutPath(ByVal path As String) As String
        Return CreateObject("WScript.Shell").CreateShortcut(path).TargetPath
    End Function

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        MsgBox(panA01.Controls.Count - 1)
        For Each it As Control In KryptonGroup11.Controls
            If it.Name.StartsWith("Button1") Then
                MsgBox(sender.name & vbNewLine & it.Name)
            End If
        Next
    End Sub

#Region "Drag & Drop"


    Private Sub txAdr01_DragDrop(sender As Object, e As DragEventArgs) Handles txAdr01.DragDrop
        With txAdr01
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub

    Private Sub txAdr01_DragOver(sender As Object, e As DragEventArgs) Handles txAdr01.DragOver
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub txAdr03_DragOver(sender As Object, e As DragEventArgs) Handles txAdr03.DragOver, _
        txAdr10.DragOver, txIko03.DragOver, txIko04.DragOver, txAdr02.DragOver, txAdr04.DragOver, txAdr05.DragOver, _
        txAdr06.DragOver, txAdr07.DragOver, txAdr08.DragOver, txAdr09.DragOver, txIko01.DragOver, txIko02.DragOver, _
        txIko05.DragOver, txIko06.DragOver, txIko07.DragOver, txIko08.DragOver, txIko09.DragOver, txIko10.DragOver
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub txIko01_DragDrop(sender As Object, e As DragEventArgs) Handles txIko01.DragDrop
        With txIko01
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub

    Private Sub txAdr02_DragDrop(sender As Object, e As DragEventArgs) Handles txAdr02.DragDrop
        With txAdr02
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub

    Private Sub txIko02_DragDrop(sender As Object, e As DragEventArgs) Handles txIko02.DragDrop
        With txIko02
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub

    Private Sub txAdr03_DragDrop(sender As Object, e As DragEventArgs) Handles txAdr03.DragDrop
        With txAdr03
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub


    Private Sub txIko03_DragDrop(sender As Object, e As DragEventArgs) Handles txIko03.DragDrop
        With txIko03
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub

    Private Sub txAdr04_DragDrop(sender As Object, e As DragEventArgs) Handles txAdr04.DragDrop
        With txAdr04
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub
    Private Sub txIko04_DragDrop(sender As Object, e As DragEventArgs) Handles txIko04.DragDrop
        With txIko04
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub
    Private Sub txAdr05_DragDrop(sender As Object, e As DragEventArgs) Handles txAdr05.DragDrop
        With txAdr05
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub
    Private Sub txIko05_DragDrop(sender As Object, e As DragEventArgs) Handles txIko05.DragDrop
        With txIko05
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub
    Private Sub txAdr06_DragDrop(sender As Object, e As DragEventArgs) Handles txAdr06.DragDrop
        With txAdr06
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub
    Private Sub txIko06_DragDrop(sender As Object, e As DragEventArgs) Handles txIko06.DragDrop
        With txIko06
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub
    Private Sub txAdr07_DragDrop(sender As Object, e As DragEventArgs) Handles txAdr07.DragDrop
        With txAdr07
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub
    Private Sub txIko07_DragDrop(sender As Object, e As DragEventArgs) Handles txIko07.DragDrop
        With txIko07
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub
    Private Sub txAdr08_DragDrop(sender As Object, e As DragEventArgs) Handles txAdr08.DragDrop
        With txAdr08
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub
    Private Sub txIko08_DragDrop(sender As Object, e As DragEventArgs) Handles txIko08.DragDrop
        With txIko08
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub
    Private Sub txAdr09_DragDrop(sender As Object, e As DragEventArgs) Handles txAdr09.DragDrop
        With txAdr09
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub
    Private Sub txIko09_DragDrop(sender As Object, e As DragEventArgs) Handles txIko09.DragDrop
        With txIko09
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub

    Private Sub txAdr10_DragDrop(sender As Object, e As DragEventArgs) Handles txAdr10.DragDrop, txIko10.DragDrop
        With CType(sender, KryptonTextBox)
            Dim files As Array = CType(e.Data.GetData("FileNameW", False), Array)
            Try
                .Text = getShortcutPath(files.GetValue(0))
            Catch ex As Exception
                .Text = files.GetValue(0)
            End Try
        End With
    End Sub

#End Region

End Class
