Imports System.Reflection
Imports System.Text

Public Class Pole

    ''' <summary>Drops the file on the field as Explorer does: a FileNameW list with one path.</summary>
    Private Shared Sub Pusť(pole As Control, soubor As String)
        Dim data As New DataObject("FileNameW", New String() {soubor})
        Dim událost As New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
        GetType(Control).GetMethod("OnDragOver", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pole, {událost})
        Assert.Equal(DragDropEffects.Copy, událost.Effect)
        GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pole, {událost})
    End Sub

    ''' <summary>A shell link whose LinkInfo holds the target as its local base path.</summary>
    Private Shared Function Zástupce(cíl As String) As String
        Dim soubor = Path.Combine(Složka, "zastupce.lnk")
        Dim cesta = Encoding.Default.GetBytes(cíl & vbNullChar)
        Using zápis As New BinaryWriter(File.Create(soubor))
            zápis.Write(&H4C) : zápis.Write(New Byte(15) {}) : zápis.Write(&H2) : zápis.Write(New Byte(51) {})
            zápis.Write(&H1C + 17 + cesta.Length + 1) : zápis.Write(&H1C) : zápis.Write(&H1)
            zápis.Write(&H1C) : zápis.Write(&H1C + 17) : zápis.Write(0) : zápis.Write(&H1C + 17 + cesta.Length)
            zápis.Write(17) : zápis.Write(3) : zápis.Write(0) : zápis.Write(16) : zápis.Write(CByte(0))
            zápis.Write(cesta) : zápis.Write(CByte(0))
        End Using
        Return soubor
    End Function

    <Fact>
    Public Sub CílIkonaAPuštěnýSouborSeProjevíVPoložce()
        Vyčisti()
        Using okno = Spusť()
            Dim program = Path.Combine(Složka, "GoldCsList.exe")
            okno.txAdr01.Text = program
            Assert.Equal(Color.Honeydew, okno.txAdr01.StateCommon.Back.Color1)
            okno.txAdr01.Text = Path.Combine(Složka, "neni")
            Assert.Equal(Color.LavenderBlush, okno.txAdr01.StateCommon.Back.Color1)

            Dim obrázků = okno.panA02image.Images.Count
            okno.txIko02.Text = program
            Assert.Equal(obrázků + 1, okno.panA02image.Images.Count)
            Assert.NotNull(okno.panA02image.Images.Last())

            Pusť(okno.txAdr05, program)
            Assert.Equal(program, okno.txAdr05.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PuštěnýZástupceDáCílAIkonaBezExeJeChybná()
        Vyčisti()
        Using okno = Spusť()
            Pusť(okno.txAdr10, Zástupce(Složka))
            Assert.Equal(Složka, okno.txAdr10.Text)
            Assert.Equal(Color.Honeydew, okno.txAdr10.StateCommon.Back.Color1)

            Dim obrázků = okno.panA07image.Images.Count
            okno.txIko07.Text = Path.Combine(Složka, "GoldCsList.pdb")
            Assert.Equal(Color.LavenderBlush, okno.txIko07.StateCommon.Back.Color1)
            Assert.Equal(obrázků + 1, okno.panA07image.Images.Count)
        End Using
    End Sub

End Class
