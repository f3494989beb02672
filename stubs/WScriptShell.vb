' Stand-in for the WScript.Shell COM object (there is no COM here: CreateObject finds this class by its
' ProgId). Only what the program calls: CreateShortcut reads a shell link (.lnk) file, and TargetPath
' is the local base path stored in its LinkInfo, as the published shell-link file format lays it out.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text

Namespace IWshRuntimeLibrary

    <ProgId("WScript.Shell")>
    Public Class WshShell
        Public Function CreateShortcut(pathLink As String) As WshShortcut
            If Not pathLink.EndsWith(".lnk", StringComparison.OrdinalIgnoreCase) Then
                Throw New ArgumentException("The shortcut pathname must end with .lnk.", NameOf(pathLink))
            End If
            Return New WshShortcut(pathLink)
        End Function
    End Class

    Public Class WshShortcut
        Private Const HasLinkTargetIDList As Integer = &H1
        Private Const HasLinkInfo As Integer = &H2
        Private Const VolumeIDAndLocalBasePath As Integer = &H1
        Private Const HeaderSize As Integer = &H4C

        Public ReadOnly Property TargetPath As String = ""

        Public Sub New(pathLink As String)
            If Not File.Exists(pathLink) Then Return
            Dim data As Byte() = File.ReadAllBytes(pathLink)
            Dim linkFlags As Integer = BitConverter.ToInt32(data, 20)
            Dim linkInfo As Integer = HeaderSize
            If (linkFlags And HasLinkTargetIDList) <> 0 Then linkInfo += 2 + BitConverter.ToUInt16(data, linkInfo)
            If (linkFlags And HasLinkInfo) = 0 Then Return
            If (BitConverter.ToInt32(data, linkInfo + 8) And VolumeIDAndLocalBasePath) = 0 Then Return
            Dim start As Integer = linkInfo + BitConverter.ToInt32(data, linkInfo + 16)
            TargetPath = Encoding.Default.GetString(data, start, Array.IndexOf(data, CByte(0), start) - start)
        End Sub
    End Class

End Namespace
