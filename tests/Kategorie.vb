Imports Gold_CsList.workIni

Public Class Kategorie

    Private Shared Sub Přidej(okno As Gold_CsList.Form1, název As String)
        okno.XtraTabControl1.SelectedTabPage = okno.XtraTabPage9
        okno.tbAddKategorii.Text = název
        okno.KryptonButton5.PerformClick()
    End Sub

    <Fact>
    Public Sub PřidanéAOdebranéKategorieSeUložíANabídnou()
        Vyčisti()
        Using okno = Spusť()
            okno.cbKat03.Text = "Vlastní"
            Přidej(okno, "Nástroje")
            Přidej(okno, "Hry")
            Assert.Equal("", okno.tbAddKategorii.Text)
            okno.lbKategorie.SelectedItem = "Hry"
            okno.KryptonButton4.PerformClick()

            Dim kategorie As New IniReader(Path.Combine(Složka, "tempKat.ini"))
            Assert.Equal("1", kategorie.ReadString("Kategorie", "Pocet", ""))
            Assert.Equal("Nástroje", kategorie.ReadString("Kategorie", "1", ""))
            Assert.Equal({"Nástroje"}, okno.cbKat03.Items.Cast(Of String)())
            Assert.Equal("Vlastní", okno.cbKat03.Text)
        End Using
        Using okno = Spusť()
            Assert.Equal({"Nástroje"}, okno.lbKategorie.Items.Cast(Of String)())
            Assert.Equal({"Nástroje"}, okno.cbKat10.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub SeznamKategoriíJeSeřazenýAPřijmeOpakování()
        Vyčisti()
        Using okno = Spusť()
            Přidej(okno, "Web")
            Přidej(okno, "Hry")
            Přidej(okno, "Web")
            Assert.Equal({"Hry", "Web", "Web"}, okno.cbKat01.Items.Cast(Of String)())
            okno.lbKategorie.SelectedItem = "Web"
            okno.KryptonButton4.PerformClick()
            Assert.Equal({"Hry", "Web"}, okno.lbKategorie.Items.Cast(Of String)())
        End Using
    End Sub

End Class
