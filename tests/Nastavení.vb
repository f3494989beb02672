Public Class Nastavení

    <Fact>
    Public Sub MožnostiOknaPlatíIPřiDalšímStartu()
        Vyčisti()
        Using okno = Spusť()
            okno.XtraTabControl1.SelectedTabPage = okno.XtraTabPage9
            okno.tbPrůhlednost.Value = 60
            okno.chbOnTop.Checked = True
            okno.chbOnTask.Checked = False
            okno.chbGrEff.Checked = False
            okno.Location = New Point(40, 30)
            okno.Close()
        End Using
        Using okno = Spusť()
            Assert.Equal(1, Oken)
            Assert.Equal(60, okno.tbPrůhlednost.Value)
            Assert.Equal(0.6, okno.Opacity, 2)
            Assert.True(okno.chbOnTop.Checked)
            Assert.True(okno.TopMost)
            Assert.False(okno.chbOnTask.Checked)
            Assert.False(okno.ShowInTaskbar)
            Assert.False(okno.chbGrEff.Checked)
            Assert.Equal(New Point(40, 30), okno.Location)
        End Using
    End Sub

    <Fact>
    Public Sub PrvníStartMáVýchozíMožnosti()
        Vyčisti()
        Using okno = Spusť()
            Assert.Equal(99, okno.tbPrůhlednost.Value)
            Assert.False(okno.TopMost)
            Assert.True(okno.ShowInTaskbar)
            Assert.True(okno.chbGrEff.Checked)
        End Using
    End Sub

End Class
