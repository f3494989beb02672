Imports System.IO

Namespace workIni

    ''' <summary>
    ''' Reads and writes one INI file: [section] lines, then key=value lines. The file is made on the
    ''' first write; the other sections and keys are kept as they are.
    ''' </summary>
    Public Class IniReader

        Private ReadOnly cesta As String

        Public Sub New(ByVal path As String)
            cesta = path
        End Sub

        Public Function ReadString(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
            Dim radky As List(Of String) = NačtiŘádky()
            Dim index As Integer = NajdiKlíč(radky, section, key)
            If index < 0 Then Return defaultValue
            Return radky(index).Substring(radky(index).IndexOf("=") + 1)
        End Function

        Public Sub Write(ByVal section As String, ByVal key As String, ByVal value As String)
            Dim radky As List(Of String) = NačtiŘádky()
            Dim index As Integer = NajdiKlíč(radky, section, key)
            If index >= 0 Then
                radky(index) = key & "=" & value
            Else
                Dim začátek As Integer = radky.FindIndex(Function(r) r.Trim() = "[" & section & "]")
                If začátek < 0 Then
                    radky.Add("[" & section & "]")
                    radky.Add(key & "=" & value)
                Else
                    radky.Insert(KonecSekce(radky, začátek), key & "=" & value)
                End If
            End If
            File.WriteAllLines(cesta, radky)
        End Sub

        Private Function NačtiŘádky() As List(Of String)
            If Not File.Exists(cesta) Then Return New List(Of String)
            Return File.ReadAllLines(cesta).ToList()
        End Function

        ''' <summary>The index after the section's last line: the next section's header or the end.</summary>
        Private Function KonecSekce(ByVal radky As List(Of String), ByVal začátek As Integer) As Integer
            Dim i As Integer = začátek + 1
            While i < radky.Count AndAlso Not radky(i).TrimStart().StartsWith("[")
                i += 1
            End While
            Return i
        End Function

        Private Function NajdiKlíč(ByVal radky As List(Of String), ByVal section As String, ByVal key As String) As Integer
            Dim začátek As Integer = radky.FindIndex(Function(r) r.Trim() = "[" & section & "]")
            If začátek < 0 Then Return -1
            For i As Integer = začátek + 1 To KonecSekce(radky, začátek) - 1
                Dim rovnítko As Integer = radky(i).IndexOf("=")
                If rovnítko > 0 AndAlso radky(i).Substring(0, rovnítko).Trim() = key Then Return i
            Next
            Return -1
        End Function

    End Class

End Namespace
