Imports System.Drawing.Drawing2D
Imports System.Threading
Imports Microsoft.WindowsAPICodePack.Shell
Imports Microsoft.WindowsAPICodePack.Shell.PropertySystem
Imports Microsoft.VisualBasic.FileIO
Imports ComponentFactory.Krypton.Toolkit
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.XtraEditors.Controls
Imports System.Runtime.InteropServices
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub timOProgramu_Tick(sender As System.Object, e As System.EventArgs) Handles timOProgramu.Tick
        If timOProgramu_ID_mess = 1 Then
            'stahovani klice
            timOProgramu.Enabled = False
            Try
                lblOnlineAktivace.Text = "Stahování klíče"
                Me.Refresh()
                If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\temp.txt") Then My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\temp.txt")
                My.Computer.Network.DownloadFile("http://products.example/aktivace/41207.txt", My.Application.Info.DirectoryPath & "\temp", Nothing, Nothing, False, 99999, True)
                Try
                    nwebbrowser.Url = New Uri(actPointPage)
                Catch ex As Exception
                End Try
                If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\temp") Then My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\temp", "temp.txt")
                'nalezene
                Dim rtbmain As New RichTextBox
                rtbmain.LoadFile(My.Application.Info.DirectoryPath & "\temp.txt", RichTextBoxStreamType.PlainText)
                If rtbmain.Lines(0).Length > 20 Then
                    KryptonMessageBox.Show("Nepodařilo se získat aktivační klíč z internetu" & vbCrLf & "Zkuste to prosím později nebo využijte offline aktivaci", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    ini.Write("Activate", "Key", rtbmain.Lines(0))
                End If
                aktivováno = 1
                btnAktOnline.Enabled = False
                KryptonButton6.Enabled = False
                btnUložitKlíč.Enabled = False
                tbActOverMail.Enabled = False
                tbActOverKlic.Enabled = False
                Try
                    My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\temp.txt")
                Catch ex As Exception
                End Try
                lblOnlineAktivace.Text = "Ověřování klíče"
                Me.Refresh()
            Catch ex As Exception
                Try
                    My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\temp.txt")
                Catch exx As Exception
                End Try
                KryptonMessageBox.Show("Nepodařilo se získat aktivační klíč z internetu" & vbCrLf & "Zkuste to prosím později nebo využijte offline aktivaci", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                btnAktOnline.Visible = True
            End Try
            timOProgramu.Enabled = True
            timOProgramu.Interval = 1000
            timOProgramu_ID_mess = 2
        ElseIf timOProgramu_ID_mess = 2 Then
            'ověřování
            Me.Cursor = Cursors.Default
            timOProgramu.Enabled = False
            timOProgramu.Interval = 2000
            KontrolaAktivace()
            FinKontrolaAktivace()
            btnAktOnline.Visible = True
        ElseIf timOProgramu_ID_mess = 3 Then
            'kontrola po ulozeni
            timOProgramu.Enabled = False
            If aktivováno = -1 Then
                SlideAktiv_img.Images.Add(My.Resources.Gen_ok_2)
                btnAktOnline.Enabled = False
                KryptonButton6.Enabled = False
                btnUložitKlíč.Enabled = False
                tbActOverMail.Enabled = False
                tbActOverKlic.Enabled = False
            Else
                btnUložitKlíč.Enabled = True
                btnAktOnline.Enabled = True
                SlideAktiv_img.Images.Add(My.Resources.Gen_ko_2)
            End If
            SlideAktiv_img.SlideNext()
        End If
    End Sub

    Private Sub btnAktOnline_Click(sender As System.Object, e As System.EventArgs) Handles btnAktOnline.Click
        btnAktOnline.Visible = False
        lblOnlineAktivace.Text = "Příprava"
        Me.Refresh()
        SlideAktiv_img.Images.Add(My.Resources.Gen_load_2)
        SlideAktiv_img.SlideNext()
        Me.Cursor = Cursors.WaitCursor
        timOProgramu_ID_mess = 1
        timOProgramu.Enabled = True
    End Sub

    Private Sub KryptonButton6_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton6.Click
        Try
            System.Diagnostics.Process.Start("http://homepage.example/")
        Catch ex As Exception
            KryptonMessageBox.Show("Nelze otevřít webovou stránku ""http://homepage.example/"" : " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub KryptonButton7_Click(sender As System.Object, e As System.EventArgs) Handles btnUložitKlíč.Click
        SlideAktiv_img.Images.Add(My.Resources.Gen_load_2)
        SlideAktiv_img.SlideNext()
        Me.Refresh()
        btnUložitKlíč.Enabled = False
        btnAktOnline.Enabled = False

        Try
            Dim spravny As Boolean = True
            Dim key1 As String = ""
            Dim key2 As String = ""
            tbActOverMail.Text = tbActOverMail.Text.ToUpper
            Dim aa As Integer = 0
B1:         If tbActOverMail.Text.Substring(aa, 1) = "A" Or tbActOverMail.Text.Substring(aa, 1) = "Z" Then
                key1 = key1 & 0
            ElseIf tbActOverMail.Text.Substring(aa, 1) = "B" Or tbActOverMail.Text.Substring(aa, 1) = "O" Then
                key1 = key1 & 7
            ElseIf tbActOverMail.Text.Substring(aa, 1) = "C" Or tbActOverMail.Text.Substring(aa, 1) = "N" Then
                key1 = key1 & 6
            ElseIf tbActOverMail.Text.Substring(aa, 1) = "D" Or tbActOverMail.Text.Substring(aa, 1) = "P" Then
                key1 = key1 & 8
            ElseIf tbActOverMail.Text.Substring(aa, 1) = "E" Or tbActOverMail.Text.Substring(aa, 1) = "Q" Then
                key1 = key1 & 1
            ElseIf tbActOverMail.Text.Substring(aa, 1) = "F" Or tbActOverMail.Text.Substring(aa, 1) = "R" Then
                key1 = key1 & 4
            ElseIf tbActOverMail.Text.Substring(aa, 1) = "G" Or tbActOverMail.Text.Substring(aa, 1) = "S" Then
                key1 = key1 & 1
            ElseIf tbActOverMail.Text.Substring(aa, 1) = "H" Or tbActOverMail.Text.Substring(aa, 1) = "T" Then
                key1 = key1 & 2
            ElseIf tbActOverMail.Text.Substring(aa, 1) = "I" Or tbActOverMail.Text.Substring(aa, 1) = "U" Then
                key1 = key1 & 3
            ElseIf tbActOverMail.Text.Substring(aa, 1) = "J" Or tbActOverMail.Text.Substring(aa, 1) = "V" Then
                key1 = key1 & 5
            ElseIf tbActOverMail.Text.Substring(aa, 1) = "K" Or tbActOverMail.Text.Substring(aa, 1) = "W" Then
                key1 = key1 & 7
            ElseIf tbActOverMail.Text.Substring(aa, 1) = "L" Or tbActOverMail.Text.Substring(aa, 1) = "X" Then
                key1 = key1 & 9
            ElseIf tbActOverMail.Text.Substring(aa, 1) = "M" Or tbActOverMail.Text.Substring(aa, 1) = "Y" Then
                key1 = key1 & 5
            Else
                key1 = key1 & 4
            End If
            aa = aa + 1
            If aa < 8 Then GoTo B1

            key2 = tbActOverKlic.Text.Replace("-", "")
            key2 = Int(key2.Remove(0, 2)) / Int(key2.Substring(0, 2))
            If key2.Length = 11 Then
                key2 = "0" & key2
            ElseIf key2.Length = 10 Then
                key2 = "00" & key2
            ElseIf key2.Length = 9 Then
                key2 = "000" & key2
            End If

            Dim napoveda As String = key2
            key2 = key2.Remove(8, 4)

            If key2 = key1 Then
                If oznaceniprogramu = napoveda.Substring(8, 4) Or napoveda.Substring(8, 4) = "9999" Then
                Else
                    KryptonMessageBox.Show("Klíč není určen pro tento program nebo verzi", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    timOProgramu_ID_mess = 3
                    timOProgramu.Enabled = True
                    Exit Sub
                End If

                If ini.ReadString("Activate", "Key", "") = tbActOverKlic.Text Then
                    KryptonMessageBox.Show("Tento klíč je již vložen", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    timOProgramu_ID_mess = 3
                    timOProgramu.Enabled = True
                    Exit Sub
                End If

                spravny = True
                ini.Write("Activate", "Key", tbActOverKlic.Text)
                aktivováno = -1
            Else
                spravny = False
                KryptonMessageBox.Show("Chybný aktivační klíč", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            KryptonMessageBox.Show("Chyba ve vstupních datech. Zadejte je prosím znovu.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        timOProgramu_ID_mess = 3
        timOProgramu.Enabled = True
    End Sub

    Private Sub btnAktualizovat_Click(sender As System.Object, e As System.EventArgs) Handles btnAktualizovat.Click
        Try
            Static prohlížečAktualizace As New WebBrowser
            prohlížečAktualizace.Url = New Uri("http://products.example/download/gcl.exe")
        Catch ex As Exception
            KryptonMessageBox.Show("Chyba: " + ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub KryptonButton1_Click_1(sender As System.Object, e As System.EventArgs) Handles KryptonButton1.Click
        Try
            System.Diagnostics.Process.Start("http://products.example/")
        Catch ex As Exception
            KryptonMessageBox.Show("Nelze otevřít webovou stránku: " + ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub tbPrůhlednost_ValueChanged(sender As System.Object, e As System.EventArgs) Handles tbPrůhlednost.ValueChanged
        If aktivováno <> -1 Then
            Me.Opacity = tbPrůhlednost.Value / 100
            ini.Write("General", "Opac", tbPrůhlednost.Value)
        End If
    End Sub

    Private Sub chbOnTop_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chbOnTop.CheckedChanged
        Me.TopMost = chbOnTop.Checked
        ini.Write("General", "OnTop", chbOnTop.Checked)
    End Sub

    Private Sub chbOnTask_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chbOnTask.CheckedChanged
        Me.ShowInTaskbar = chbOnTask.Checked
        ini.Write("General", "OnTask", chbOnTask.Checked)
    End Sub

    Private Sub chbGrEff_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chbGrEff.CheckedChanged
        setGraphicsEffects = chbGrEff.Checked
        ini.Write("General", "GrEff", chbGrEff.Checked)
    End Sub

    Private Sub Form1_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.Size.Width = My.Computer.Screen.WorkingArea.Width And Me.Size.Height = My.Computer.Screen.WorkingArea.Height Then Exit Sub
        If Me.WindowState = FormWindowState.Maximized Then Exit Sub
        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        If Me.Size.Width = My.Computer.Screen.WorkingArea.Width / 2 Then Exit Sub
        ini.Write("General", "LocX", Me.Location.X)
        ini.Write("General", "LocY", Me.Location.Y)
        ini.Write("General", "SizX", Me.Size.Width)
        ini.Write("General", "SizY", Me.Size.Height)
    End Sub

    Private Sub KryptonLinkLabel1_LinkClicked(sender As System.Object, e As System.EventArgs) Handles KryptonLinkLabel1.LinkClicked
        KryptonMessageBox.Show("V případě problémů s výkonem doporučeno vypnout." & vbCrLf & _
                                             "Tato změna se projeví při příštím startu programu.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Applies to the stored key the rules that the offline activation applies: its digits without
    ''' "-", the first two divide the rest, and the quotient, padded as there, ends in the program's
    ''' mark or 9999. No key, or one that can't be read, leaves the program not activated.
    ''' </summary>
    Public Sub KontrolaAktivace()
        Try
            Dim klic As String = ini.ReadString("Activate", "Key", "").Replace("-", "")
            klic = Int(klic.Remove(0, 2)) / Int(klic.Substring(0, 2))
            If klic.Length >= 9 Then klic = klic.PadLeft(12, "0"c)
            If klic.Substring(8, 4) = oznaceniprogramu Or klic.Substring(8, 4) = "9999" Then
                aktivováno = -1
            Else
                aktivováno = 0
            End If
        Catch ex As Exception
            aktivováno = 0
        End Try
    End Sub

    Public Sub FinKontrolaAktivace()
        Posuň(SlideAktiv_img, aktivováno = -1)
        Posuň(SlideAktivace, aktivováno = -1)
        For Each ovladač As Control In {btnAktOnline, KryptonButton6, btnUložitKlíč, tbActOverMail, tbActOverKlic}
            ovladač.Enabled = aktivováno <> -1
        Next
    End Sub

    ''' <summary>Adds Gen_ok_2 or Gen_ko_2 to the slider and shows it.</summary>
    Private Sub Posuň(ByVal slider As DevExpress.XtraEditors.Controls.ImageSlider, ByVal v_pořádku As Boolean)
        slider.Images.Add(If(v_pořádku, My.Resources.Gen_ok_2, My.Resources.Gen_ko_2))
        slider.SlideNext()
    End Sub

    ''' <summary>
    ''' Restores the window options from set.ini and applies them through their handlers, before the
    ''' window is created: mono makes a second window when ShowInTaskbar changes while it is shown.
    ''' </summary>
    Private Sub NačtiNastavení()
        tbPrůhlednost.Value = ini.ReadString("General", "Opac", "99")
        chbOnTop.Checked = ini.ReadString("General", "OnTop", "False")
        chbOnTask.Checked = ini.ReadString("General", "OnTask", "True")
        chbGrEff.Checked = ini.ReadString("General", "GrEff", "True")
        tbPrůhlednost_ValueChanged(tbPrůhlednost, EventArgs.Empty)
        chbOnTop_CheckedChanged(chbOnTop, EventArgs.Empty)
        chbOnTask_CheckedChanged(chbOnTask, EventArgs.Empty)
        chbGrEff_CheckedChanged(chbGrEff, EventArgs.Empty)
        If ini.ReadString("General", "LocX", "") <> "" Then
            Me.StartPosition = FormStartPosition.Manual
            Me.Location = New Point(ini.ReadString("General", "LocX", ""), ini.ReadString("General", "LocY", ""))
        End If
        If ini.ReadString("General", "SizX", "") <> "" Then
            Me.Size = New Size(ini.ReadString("General", "SizX", ""), ini.ReadString("General", "SizY", ""))
        End If
    End Sub

    Private Sub Form1_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        If setGraphicsEffects Then
            Dim průhlednost As Double = Me.Opacity
            For krok As Integer = 1 To 10
                Me.Opacity = průhlednost * krok / 10
                Me.Refresh()
                Thread.Sleep(30)
            Next
        End If
        ' Mono hands "always on top" to the window manager only for a shown window, and a change of
        ' opacity takes it back.
        Me.TopMost = False
        Me.TopMost = chbOnTop.Checked
    End Sub

    Private Sub ButtonSpecAny4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSpecAny4.Click
        Try
            System.Diagnostics.Process.Start(adresaNápovědy)
        Catch ex As Exception
            KryptonMessageBox.Show("Nelze otevřít webovou stránku: " + ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub timAktualizace_Tick(sender As System.Object, e As System.EventArgs) Handles timAktualizace.Tick
        timAktualizace.Enabled = False
        Try
            netverze = New Net.WebClient().DownloadString("http://products.example/download/gcl.txt").Trim()
            If New Version(netverze) > New Version(pcverze) Then
                Aktualizovat = 1
                lblAktualizovat.Text = "Je k dispozici nová verze " & netverze
                btnAktualizovat.Visible = True
            Else
                Aktualizovat = 0
                lblAktualizovat.Text = "Používáte nejnovější verzi"
            End If
        Catch ex As Exception
            Aktualizovat = -1
            lblAktualizovat.Text = "Novou verzi se nepodařilo zjistit"
        End Try
        Posuň(SlideAktual_img, Aktualizovat = 0)
        timStavProgramu.Enabled = True
    End Sub

    Private Sub timStavProgramu_Tick(sender As System.Object, e As System.EventArgs) Handles timStavProgramu.Tick
        timStavProgramu.Enabled = False
        Posuň(SlideAktualizace, Aktualizovat = 0)
        Posuň(SlideAktivace, aktivováno = -1)
        If Aktualizovat <> 0 Or aktivováno <> -1 Then
            panStavProgramu.Visible = True
            btnVyřešit.Enabled = True
        End If
    End Sub

    Private Sub btnVyřešit_Click(sender As System.Object, e As System.EventArgs) Handles btnVyřešit.Click
        XtraTabControl1.SelectedTabPage = XtraTabPage10
        panStavProgramu.Visible = False
    End Sub

    Private Sub ButtonSpecAny1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSpecAny1.Click
        panStavProgramu.Visible = False
    End Sub
End Class
