' Startup for the main form: the constructor builds the designer controls, then calls
' KontrolaAktivace and NačtiNastavení, and the Load handler later calls NačtiKategorie,
' NačtiPoložky and FinKontrolaAktivace, then opens the help page in WebBrowser2. The IniReader
' fields are created with the instance, before the constructor body runs, so all of these calls
' can use them.
Imports System.Threading.Timer
Imports System.ComponentModel
Imports Gold_CsList.ExtendedPictureBox
Imports Gold_CsList.workIni
Imports Gold_CsList.workIAO


Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Public pcverze As String = "2.0"

    ''' <summary>
    ''' Each reader is bound to a file beside the executable: set.ini, items.ini or tempKat.ini.
    ''' </summary>
    Public ini As IniReader = New IniReader(My.Application.Info.DirectoryPath & "\set.ini"), iniI As IniReader = New IniReader(My.Application.Info.DirectoryPath & "\items.ini"), iniK As IniReader = New IniReader(My.Application.Info.DirectoryPath & "\tempKat.ini")

    Public oznaceniprogramu As String = "4120", aktivováno As SByte = -1, Aktualizovat As SByte = -1, actPointPage As String = "http://miniaplikace.blueboard.cz/dcounter.php?hid=YOUR_COUNTER_ID&down=true&url=http://downloads.example/aktivace/GCL_20"


    Public timOProgramu_ID_mess As Integer = 0
    Private Const adresaNápovědy As String = "http://products.example/napoveda/"
    Private setGraphicsEffects As Boolean = True
    Private vyvoláníNeaktivace As Boolean = False

    Public Sub New()
        InitializeComponent()
        KontrolaAktivace()
        NačtiNastavení()
    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        NačtiKategorie()
        NačtiPoložky()
        FinKontrolaAktivace()
        WebBrowser2.Navigate(adresaNápovědy)
    End Sub

    ''' <summary>The slot control of the given prefix and two-digit suffix, such as txNam and 01.</summary>
    Private Function Prvek(ByVal předpona As String, ByVal číslo As String) As Control
        ' The search includes nested containers, and the name must exist, because an empty result
        ' array makes index 0 throw.
        Return Me.Controls.Find(předpona & číslo, True)(0)
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block runs the base disposal even if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
