Imports Gold_CsList.workIni

Public Class Položky

    Private Shared Function Cíl() As String
        Return Path.Combine(Složka, "GoldCsList.exe")
    End Function

    Private Shared Sub Vyplň(okno As Gold_CsList.Form1, číslo As String, název As String, cíl As String, kategorie As String)
        okno.Controls.Find("chbtnPov" & číslo, True).OfType(Of CheckBox).First().Checked = True
        okno.Controls.Find("txNam" & číslo, True)(0).Text = název
        okno.Controls.Find("txAdr" & číslo, True)(0).Text = cíl
        okno.Controls.Find("cbKat" & číslo, True)(0).Text = kategorie
    End Sub

    Private Shared Sub Ulož(okno As Gold_CsList.Form1)
        okno.KryptonHeader7.Controls.OfType(Of Button).First(Function(b) b.Text = "Uložit změny").PerformClick()
    End Sub

    <Fact>
    Public Sub UloženéPoložkyJsouVJumplistuAPoStartuZnovu()
        Vyčisti()
        Using okno = Spusť()
            Vyplň(okno, "01", "Editor", Cíl(), "Nástroje")
            okno.txPar01.Text = "-n"
            okno.txIko01.Text = Cíl()
            Vyplň(okno, "02", "Chybí", Path.Combine(Složka, "neni.exe"), "Hry")
            Ulož(okno)
            Ulož(okno)

            Dim položky As New IniReader(Path.Combine(Složka, "items.ini"))
            Assert.Equal("Editor", položky.ReadString("01", "Nam", ""))
            Assert.Equal("True", položky.ReadString("01", "Pov", ""))
            Assert.Equal("Hry", položky.ReadString("02", "Kat", ""))
            Assert.Equal({"[Nástroje]", String.Join(vbTab, "Editor", Cíl(), "-n", Cíl() & ",0")},
                         File.ReadAllLines(Path.Combine(Složka, "jumplist.txt")))
            Assert.True(okno.lblError02.Visible)
            Assert.False(okno.lblError01.Visible)
        End Using
        Using okno = Spusť()
            Assert.Equal("Editor", okno.txNam01.Text)
            Assert.Equal(Cíl(), okno.txAdr01.Text)
            Assert.Equal("-n", okno.txPar01.Text)
            Assert.Equal("Nástroje", okno.cbKat01.Text)
            Assert.Equal(Cíl(), okno.txIko01.Text)
            Assert.True(okno.chbtnPov01.Checked)
            Assert.Equal("Chybí", okno.txNam02.Text)
            Assert.False(okno.chbtnPov03.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub DvěPoložkyJednéKategorieJsouVJednéKategorii()
        Vyčisti()
        Using okno = Spusť()
            Vyplň(okno, "01", "První", Cíl(), "Web")
            Vyplň(okno, "03", "Druhá", Složka, "Web")
            Ulož(okno)
            Dim jumplist = File.ReadAllLines(Path.Combine(Složka, "jumplist.txt"))
            Assert.Equal(1, jumplist.Count(Function(r) r = "[Web]"))
            Assert.Equal(3, jumplist.Length)
        End Using
    End Sub

    <Fact>
    Public Sub VypnutáPoložkaChybíAJejíPoleNelzeUpravit()
        Vyčisti()
        Using okno = Spusť()
            Assert.False(okno.txNam04.Enabled)
            Vyplň(okno, "04", "Vypnutá", Cíl(), "Web")
            Assert.True(okno.txAdr04.Enabled)
            okno.chbtnPov04.Checked = False
            Assert.False(okno.txAdr04.Enabled)
            Assert.False(okno.cbKat04.Enabled)
            Ulož(okno)
            Assert.Empty(File.ReadAllLines(Path.Combine(Složka, "jumplist.txt")))
        End Using
    End Sub

End Class
