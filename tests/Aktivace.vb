Imports Gold_CsList.workIni

Public Class Aktivace

    Private Shared Function OfflineAktivace(okno As Gold_CsList.Form1, email As String, klíč As String) As String
        okno.XtraTabControl1.SelectedTabPage = okno.XtraTabPage10
        Počkej(Function() okno.btnUložitKlíč.Enabled)
        okno.tbActOverMail.Text = email
        okno.tbActOverKlic.Text = klíč
        Return Zpráva(Sub() okno.btnUložitKlíč.PerformClick())
    End Function

    <Fact>
    Public Sub BezKlíčeNeníAktivovánoAOnlineAktivaceSeNepodaří()
        Vyčisti()
        Using okno = Spusť()
            Assert.Equal(0, okno.aktivováno)
            Assert.True(okno.tbActOverMail.Enabled)
            Assert.True(okno.tbActOverKlic.Enabled)
            Assert.True(okno.btnUložitKlíč.Enabled)
            okno.XtraTabControl1.SelectedTabPage = okno.XtraTabPage10
            Dim text = Zpráva(Sub()
                                  okno.btnAktOnline.PerformClick()
                                  Počkej(Function() Application.OpenForms.Count > 1, 10)
                              End Sub)
            Assert.StartsWith("Nepodařilo se získat aktivační klíč z internetu", text)
            Assert.True(Počkej(Function() okno.btnUložitKlíč.Enabled))
            Assert.Equal(0, okno.aktivováno)
            Assert.True(okno.tbActOverMail.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ChybnýKlíčNeboEmailNeaktivují()
        Vyčisti()
        Using okno = Spusť()
            Assert.Equal("Chybný aktivační klíč", OfflineAktivace(okno, "abc@def.cz", "1234-5678-9012-3456"))
            Assert.Equal(0, okno.aktivováno)
            Assert.StartsWith("Chyba ve vstupních datech", OfflineAktivace(okno, "", "1234-5678-9012-3456"))
            Assert.Equal(0, okno.aktivováno)
        End Using
        Dim nastavení As New IniReader(Path.Combine(Složka, "set.ini"))
        nastavení.Write("Activate", "Key", "1234-5678-9012-3456")
        Using okno = Spusť()
            Assert.Equal(0, okno.aktivováno)
            Assert.True(okno.btnAktOnline.Enabled)
        End Using
    End Sub

End Class
