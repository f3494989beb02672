''' <summary>Starts Form1 as the program does and works it as a user would, pumping its messages.</summary>
Public Module Pomocník

    ''' <summary>The program's folder, where it keeps its files.</summary>
    Public ReadOnly Property Složka As String
        Get
            Return Gold_CsList.My.MyProject.Application.Info.DirectoryPath
        End Get
    End Property

    ''' <summary>Removes what an earlier start left behind.</summary>
    Public Sub Vyčisti()
        For Each soubor In {"set.ini", "items.ini", "tempKat.ini", "jumplist.txt"}
            File.Delete(Path.Combine(Složka, soubor))
        Next
    End Sub

    ''' <summary>How many windows the last Spusť made for its Form1: mono makes another when ShowInTaskbar changes while it is shown.</summary>
    Public Property Oken As Integer

    ''' <summary>Opens a new Form1 once the last window's messages are done (mono may hand them on).</summary>
    Public Function Spusť() As Gold_CsList.Form1
        Počkej(Function() False, 1)
        Dim okno As New Gold_CsList.Form1()
        Oken = 0
        AddHandler okno.HandleCreated, Sub() Oken += 1
        okno.Show()
        Application.DoEvents()
        Return okno
    End Function

    ''' <summary>Pumps messages until the condition holds; False if it does not within the time.</summary>
    Public Function Počkej(podmínka As Func(Of Boolean), Optional sekundy As Integer = 15) As Boolean
        Dim konec = DateTime.Now.AddSeconds(sekundy)
        While Not podmínka() AndAlso DateTime.Now < konec
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return podmínka()
    End Function

    ''' <summary>Runs the action, closes the message box it opens and returns its text ("" if none).</summary>
    Public Function Zpráva(akce As Action) As String
        Dim text As String = ""
        Dim hlídač As New Timer With {.Interval = 100}
        AddHandler hlídač.Tick, Sub()
                                    Dim box = Application.OpenForms.OfType(Of Form).FirstOrDefault(Function(f) f.Modal)
                                    If box Is Nothing Then Return
                                    text = box.Controls.OfType(Of Label).First().Text
                                    box.Controls.OfType(Of Button).First().PerformClick()
                                End Sub
        hlídač.Start()
        akce()
        Počkej(Function() text <> "", 3)
        hlídač.Dispose()
        Return text
    End Function

End Module
