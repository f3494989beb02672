Public Class Spuštění

    <Fact>
    Public Sub OknoUkážeČtyřiKarty()
        Vyčisti()
        Using okno = Spusť()
            Dim karty = okno.XtraTabControl1.TabPages.Cast(Of TabPage).Select(Function(k) k.Text).ToArray()
            Assert.Equal({"Správa položek", "Nastavení", "Nápověda", "O programu"}, karty)
            Assert.False(okno.XtraTabPage2.PageVisible)
            Assert.False(okno.XtraTabPage3.PageVisible)
        End Using
    End Sub

End Class
