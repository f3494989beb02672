Public Class Aktualizace

    ''' <summary>The newest version as the stand-in web server publishes it.</summary>
    Private Shared ReadOnly Zveřejněná As String =
        Path.GetFullPath(Path.Combine(Složka, "..", "..", "..", "..", "stubs", "www", "download", "gcl.txt"))

    Private Shared Function Výsledek(okno As Gold_CsList.Form1) As String
        Počkej(Function() okno.lblAktualizovat.Text <> "Probíhá hledání nové verze")
        Return okno.lblAktualizovat.Text
    End Function

    <Fact>
    Public Sub NováVerzeSeNabídneAStavProgramuVedeNaOProgramu()
        Vyčisti()
        Using okno = Spusť()
            Assert.Equal("Je k dispozici nová verze 2.1", Výsledek(okno))
            Assert.Equal(1, okno.Aktualizovat)
            Assert.True(Počkej(Function() okno.panStavProgramu.Visible))
            okno.btnVyřešit.PerformClick()
            Assert.Same(okno.XtraTabPage10, okno.XtraTabControl1.SelectedTabPage)
            Assert.False(okno.panStavProgramu.Visible)
            Assert.True(okno.btnAktualizovat.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub StejnáNeboNezjištěnáVerze()
        Dim původní = File.ReadAllText(Zveřejněná)
        Try
            Vyčisti()
            File.WriteAllText(Zveřejněná, "2.0" & vbLf)
            Using okno = Spusť()
                Assert.Equal("Používáte nejnovější verzi", Výsledek(okno))
                Assert.Equal(0, okno.Aktualizovat)
            End Using
            File.Delete(Zveřejněná)
            Using okno = Spusť()
                Assert.Equal("Novou verzi se nepodařilo zjistit", Výsledek(okno))
                Assert.Equal(-1, okno.Aktualizovat)
            End Using
        Finally
            File.WriteAllText(Zveřejněná, původní)
        End Try
    End Sub

End Class
