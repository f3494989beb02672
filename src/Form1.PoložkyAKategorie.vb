' Manages ten launcher slots and a user-editable category list, and turns the enabled slots into a
' Windows taskbar jump list. Each slot has a name, target path, arguments, category, icon path and
' an enable checkbox. Slots are stored in iniI and categories in iniK. NačtiPoložky and
' NačtiKategorie fill the form from those two stores, and every category edit goes through
' UložKategorie, which writes iniK and then refills each slot's category box. The save button
' writes all slots to iniI first, then replaces MYjumplist and calls zápsiJumplistu, which reads
' the same controls, so the jump list matches what was just saved. Slot controls are reached
' through Prvek by prefix plus a two-digit number, so slot 7 uses txNam07, txAdr07 and so on.
Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Toolkit
Imports System.Deployment.Application

Imports Microsoft.WindowsAPICodePack
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports System.Security

Imports Microsoft.WindowsAPICodePack.Taskbar
Imports System.ComponentModel

Partial Public Class Form1
    Inherits KryptonForm

#Region "Záskání dat pro jumplistu"

    ''' <summary>
    ''' Builds one jump-list category per slot category text and files each enabled slot's link
    ''' under the category whose name equals the slot's own. tempList serves only as a sorting
    ''' buffer. After sorting, indexes 0 to 9 hold the ten category texts in sorted order, and jcc
    ''' to jcc10 are created and added in that order rather than by slot number. MYjumplist must
    ''' already exist; the save handler creates it right before calling this.
    ''' </summary>
    Sub zápsiJumplistu()
        'Vymaže tempList pro zapamatování jména kategorie a vloží aktuální kategorie
        tempList.Items.Clear()
        ' Exactly ten entries go in, one per slot, even for unchecked slots or blank texts, so
        ' Items(0) to Items(9) below always exist. An unchecked slot's category therefore still
        ' produces a category object.
        tempList.Items.Add(cbKat01.Text)
        tempList.Items.Add(cbKat02.Text)
        tempList.Items.Add(cbKat03.Text)
        tempList.Items.Add(cbKat04.Text)
        tempList.Items.Add(cbKat05.Text)
        tempList.Items.Add(cbKat06.Text)
        tempList.Items.Add(cbKat07.Text)
        tempList.Items.Add(cbKat08.Text)
        tempList.Items.Add(cbKat09.Text)
        tempList.Items.Add(cbKat10.Text)

        ' Turning sorting on reorders the ten texts already added. Example: if slots 01 to 03 hold
        ' "Web", "Hry" and "Web", then "Hry" ends up at a lower index than both "Web" entries,
        ' whatever their slot numbers.
        tempList.Sorted = True

        ' Create a custom category.
        Dim jcc As New JumpListCustomCategory(tempList.Items(0))
        Dim jcc2 As New JumpListCustomCategory(tempList.Items(1))
        Dim jcc3 As New JumpListCustomCategory(tempList.Items(2))
        Dim jcc4 As New JumpListCustomCategory(tempList.Items(3))
        Dim jcc5 As New JumpListCustomCategory(tempList.Items(4))
        Dim jcc6 As New JumpListCustomCategory(tempList.Items(5))
        Dim jcc7 As New JumpListCustomCategory(tempList.Items(6))
        Dim jcc8 As New JumpListCustomCategory(tempList.Items(7))
        Dim jcc9 As New JumpListCustomCategory(tempList.Items(8))
        Dim jcc10 As New JumpListCustomCategory(tempList.Items(9))

        ' Add links to the category
        If chbtnPov01.Checked = True Then
            Dim jLink As JumpListLink
            Try
                ' The target must exist as a file or as a folder. If it is neither, Err.Raise
                ' turns that into an exception, and control jumps straight to the outer Catch. And
                ' (not AndAlso) evaluates both existence checks every time.
                If My.Computer.FileSystem.FileExists(txAdr01.Text) = False And My.Computer.FileSystem.DirectoryExists(txAdr01.Text) = False Then
                    Err.Raise(0)
                End If
                ' The second argument sets the link title to the form caption, but the next line
                ' replaces it with the slot's own name.
                jLink = New JumpListLink(txAdr01.Text, Me.Text)
                jLink.Title = txNam01.Text
                ' If building the icon reference throws, this inner Catch swallows it, so the link
                ' is still built and added, just without the custom icon.
                Try
                    jLink.IconReference = New Microsoft.WindowsAPICodePack.Shell.IconReference(txIko01.Text, 0)
                Catch ex As Exception

                End Try
                jLink.Arguments = txPar01.Text

                ' The chain compares the slot's category with the sorted names in index order and
                ' adds the link to the first one that matches. The slot's own text is one of the
                ' ten names, so some branch always matches. With duplicate names, every matching
                ' link goes into the lower-index twin. Example: if Items(3) and Items(4) are both
                ' "Web", a slot with "Web" always hits Items(3), so jcc4 gets the link and jcc5
                ' stays empty.
                Try
                    If cbKat01.Text = tempList.Items(0) Then
                        jcc.AddJumpListItems(jLink)
                    ElseIf cbKat01.Text = tempList.Items(1) Then
                        jcc2.AddJumpListItems(jLink)
                    ElseIf cbKat01.Text = tempList.Items(2) Then
                        jcc3.AddJumpListItems(jLink)
                    ElseIf cbKat01.Text = tempList.Items(3) Then
                        jcc4.AddJumpListItems(jLink)
                    ElseIf cbKat01.Text = tempList.Items(4) Then
                        jcc5.AddJumpListItems(jLink)
                    ElseIf cbKat01.Text = tempList.Items(5) Then
                        jcc6.AddJumpListItems(jLink)
                    ElseIf cbKat01.Text = tempList.Items(6) Then
                        jcc7.AddJumpListItems(jLink)
                    ElseIf cbKat01.Text = tempList.Items(7) Then
                        jcc8.AddJumpListItems(jLink)
                    ElseIf cbKat01.Text = tempList.Items(8) Then
                        jcc9.AddJumpListItems(jLink)
                    ElseIf cbKat01.Text = tempList.Items(9) Then
                        jcc10.AddJumpListItems(jLink)
                    End If
                Catch ex As Exception

                End Try
                ' Reached only when the existence check and link creation passed; errors while
                ' adding to a category were swallowed just above. So a slot that has been
                ' corrected since the last run loses its old error mark here.
                lblError01.Visible = False
            Catch
                lblError01.Visible = True
            End Try
        End If

        ' Slots 02 to 10 repeat the slot 01 steps with their own numbered controls and error
        ' labels. A change to one block has to be made in all ten to keep the slots behaving
        ' alike.
        If chbtnPov02.Checked = True Then
            Dim jLink As JumpListLink
            Try
                If My.Computer.FileSystem.FileExists(txAdr02.Text) = False And My.Computer.FileSystem.DirectoryExists(txAdr02.Text) = False Then
                    Err.Raise(0)
                End If
                ' The path is the program or folder the link launches; the Arguments set below are
                ' passed to it on launch.
                jLink = New JumpListLink(txAdr02.Text, Me.Text)
                jLink.Title = txNam02.Text
                Try
                    jLink.IconReference = New Microsoft.WindowsAPICodePack.Shell.IconReference(txIko02.Text, 0)
                Catch ex As Exception

                End Try
                jLink.Arguments = txPar02.Text

                Try
                    If cbKat02.Text = tempList.Items(0) Then
                        jcc.AddJumpListItems(jLink)
                    ElseIf cbKat02.Text = tempList.Items(1) Then
                        jcc2.AddJumpListItems(jLink)
                    ElseIf cbKat02.Text = tempList.Items(2) Then
                        jcc3.AddJumpListItems(jLink)
                    ElseIf cbKat02.Text = tempList.Items(3) Then
                        jcc4.AddJumpListItems(jLink)
                    ElseIf cbKat02.Text = tempList.Items(4) Then
                        jcc5.AddJumpListItems(jLink)
                    ElseIf cbKat02.Text = tempList.Items(5) Then
                        jcc6.AddJumpListItems(jLink)
                    ElseIf cbKat02.Text = tempList.Items(6) Then
                        jcc7.AddJumpListItems(jLink)
                    ElseIf cbKat02.Text = tempList.Items(7) Then
                        jcc8.AddJumpListItems(jLink)
                    ElseIf cbKat02.Text = tempList.Items(8) Then
                        jcc9.AddJumpListItems(jLink)
                    ElseIf cbKat02.Text = tempList.Items(9) Then
                        jcc10.AddJumpListItems(jLink)
                    End If
                Catch ex As Exception

                End Try
                lblError02.Visible = False
            Catch
                lblError02.Visible = True
            End Try
        End If

        If chbtnPov03.Checked = True Then
            Dim jLink As JumpListLink

            Try
                If My.Computer.FileSystem.FileExists(txAdr03.Text) = False And My.Computer.FileSystem.DirectoryExists(txAdr03.Text) = False Then
                    Err.Raise(0)
                End If

                jLink = New JumpListLink(txAdr03.Text, Me.Text)
                jLink.Title = txNam03.Text
                Try
                    jLink.IconReference = New Microsoft.WindowsAPICodePack.Shell.IconReference(txIko03.Text, 0)
                Catch ex As Exception

                End Try
                jLink.Arguments = txPar03.Text

                Try
                    If cbKat03.Text = tempList.Items(0) Then
                        jcc.AddJumpListItems(jLink)
                    ElseIf cbKat03.Text = tempList.Items(1) Then
                        jcc2.AddJumpListItems(jLink)
                    ElseIf cbKat03.Text = tempList.Items(2) Then
                        jcc3.AddJumpListItems(jLink)
                    ElseIf cbKat03.Text = tempList.Items(3) Then
                        jcc4.AddJumpListItems(jLink)
                    ElseIf cbKat03.Text = tempList.Items(4) Then
                        jcc5.AddJumpListItems(jLink)
                    ElseIf cbKat03.Text = tempList.Items(5) Then
                        jcc6.AddJumpListItems(jLink)
                    ElseIf cbKat03.Text = tempList.Items(6) Then
                        jcc7.AddJumpListItems(jLink)
                    ElseIf cbKat03.Text = tempList.Items(7) Then
                        jcc8.AddJumpListItems(jLink)
                    ElseIf cbKat03.Text = tempList.Items(8) Then
                        jcc9.AddJumpListItems(jLink)
                    ElseIf cbKat03.Text = tempList.Items(9) Then
                        jcc10.AddJumpListItems(jLink)
                    End If
                Catch ex As Exception

                End Try
                ' The error label is hidden only after the category step, so a slot counts as
                ' successful even if adding its link to the category threw.
                lblError03.Visible = False
            Catch
                lblError03.Visible = True
            End Try
        End If

        If chbtnPov04.Checked = True Then
            Dim jLink As JumpListLink

            Try
                If My.Computer.FileSystem.FileExists(txAdr04.Text) = False And My.Computer.FileSystem.DirectoryExists(txAdr04.Text) = False Then
                    Err.Raise(0)
                End If

                jLink = New JumpListLink(txAdr04.Text, Me.Text)
                jLink.Title = txNam04.Text
                Try
                    jLink.IconReference = New Microsoft.WindowsAPICodePack.Shell.IconReference(txIko04.Text, 0)
                Catch ex As Exception

                End Try
                jLink.Arguments = txPar04.Text

                Try
                    If cbKat04.Text = tempList.Items(0) Then
                        jcc.AddJumpListItems(jLink)
                    ElseIf cbKat04.Text = tempList.Items(1) Then
                        jcc2.AddJumpListItems(jLink)
                    ElseIf cbKat04.Text = tempList.Items(2) Then
                        jcc3.AddJumpListItems(jLink)
                    ElseIf cbKat04.Text = tempList.Items(3) Then
                        jcc4.AddJumpListItems(jLink)
                    ElseIf cbKat04.Text = tempList.Items(4) Then
                        jcc5.AddJumpListItems(jLink)
                    ElseIf cbKat04.Text = tempList.Items(5) Then
                        jcc6.AddJumpListItems(jLink)
                    ElseIf cbKat04.Text = tempList.Items(6) Then
                        jcc7.AddJumpListItems(jLink)
                    ElseIf cbKat04.Text = tempList.Items(7) Then
                        jcc8.AddJumpListItems(jLink)
                    ElseIf cbKat04.Text = tempList.Items(8) Then
                        jcc9.AddJumpListItems(jLink)
                    ElseIf cbKat04.Text = tempList.Items(9) Then
                        jcc10.AddJumpListItems(jLink)
                    End If
                Catch ex As Exception

                End Try
                lblError04.Visible = False
            Catch
                lblError04.Visible = True
            End Try
        End If

        If chbtnPov05.Checked = True Then
            Dim jLink As JumpListLink

            Try
                If My.Computer.FileSystem.FileExists(txAdr05.Text) = False And My.Computer.FileSystem.DirectoryExists(txAdr05.Text) = False Then
                    Err.Raise(0)
                End If

                jLink = New JumpListLink(txAdr05.Text, Me.Text)
                jLink.Title = txNam05.Text
                Try
                    jLink.IconReference = New Microsoft.WindowsAPICodePack.Shell.IconReference(txIko05.Text, 0)
                Catch ex As Exception

                End Try
                jLink.Arguments = txPar05.Text

                Try
                    If cbKat05.Text = tempList.Items(0) Then
                        jcc.AddJumpListItems(jLink)
                    ElseIf cbKat05.Text = tempList.Items(1) Then
                        jcc2.AddJumpListItems(jLink)
                    ElseIf cbKat05.Text = tempList.Items(2) Then
                        jcc3.AddJumpListItems(jLink)
                    ElseIf cbKat05.Text = tempList.Items(3) Then
                        jcc4.AddJumpListItems(jLink)
                    ElseIf cbKat05.Text = tempList.Items(4) Then
                        jcc5.AddJumpListItems(jLink)
                    ElseIf cbKat05.Text = tempList.Items(5) Then
                        jcc6.AddJumpListItems(jLink)
                    ElseIf cbKat05.Text = tempList.Items(6) Then
                        jcc7.AddJumpListItems(jLink)
                    ElseIf cbKat05.Text = tempList.Items(7) Then
                        jcc8.AddJumpListItems(jLink)
                    ElseIf cbKat05.Text = tempList.Items(8) Then
                        jcc9.AddJumpListItems(jLink)
                    ElseIf cbKat05.Text = tempList.Items(9) Then
                        jcc10.AddJumpListItems(jLink)
                    End If
                Catch ex As Exception

                End Try
                lblError05.Visible = False
            Catch
                lblError05.Visible = True
            End Try
        End If

        If chbtnPov06.Checked = True Then
            Dim jLink As JumpListLink
            Try
                If My.Computer.FileSystem.FileExists(txAdr06.Text) = False And My.Computer.FileSystem.DirectoryExists(txAdr06.Text) = False Then
                    Err.Raise(0)
                End If

                jLink = New JumpListLink(txAdr06.Text, Me.Text)
                jLink.Title = txNam06.Text
                Try
                    jLink.IconReference = New Microsoft.WindowsAPICodePack.Shell.IconReference(txIko06.Text, 0)
                Catch ex As Exception

                End Try
                jLink.Arguments = txPar06.Text

                Try
                    If cbKat06.Text = tempList.Items(0) Then
                        jcc.AddJumpListItems(jLink)
                    ElseIf cbKat06.Text = tempList.Items(1) Then
                        jcc2.AddJumpListItems(jLink)
                    ElseIf cbKat06.Text = tempList.Items(2) Then
                        jcc3.AddJumpListItems(jLink)
                    ElseIf cbKat06.Text = tempList.Items(3) Then
                        jcc4.AddJumpListItems(jLink)
                    ElseIf cbKat06.Text = tempList.Items(4) Then
                        jcc5.AddJumpListItems(jLink)
                    ElseIf cbKat06.Text = tempList.Items(5) Then
                        jcc6.AddJumpListItems(jLink)
                    ElseIf cbKat06.Text = tempList.Items(6) Then
                        jcc7.AddJumpListItems(jLink)
                    ElseIf cbKat06.Text = tempList.Items(7) Then
                        jcc8.AddJumpListItems(jLink)
                    ElseIf cbKat06.Text = tempList.Items(8) Then
                        jcc9.AddJumpListItems(jLink)
                    ElseIf cbKat06.Text = tempList.Items(9) Then
                        jcc10.AddJumpListItems(jLink)
                    End If
                Catch ex As Exception

                End Try
                lblError06.Visible = False
            Catch
                lblError06.Visible = True
            End Try
        End If

        If chbtnPov07.Checked = True Then
            Dim jLink As JumpListLink

            Try
                If My.Computer.FileSystem.FileExists(txAdr07.Text) = False And My.Computer.FileSystem.DirectoryExists(txAdr07.Text) = False Then
                    Err.Raise(0)
                End If

                jLink = New JumpListLink(txAdr07.Text, Me.Text)
                jLink.Title = txNam07.Text
                Try
                    jLink.IconReference = New Microsoft.WindowsAPICodePack.Shell.IconReference(txIko07.Text, 0)
                Catch ex As Exception

                End Try
                jLink.Arguments = txPar07.Text

                Try
                    If cbKat07.Text = tempList.Items(0) Then
                        jcc.AddJumpListItems(jLink)
                    ElseIf cbKat07.Text = tempList.Items(1) Then
                        jcc2.AddJumpListItems(jLink)
                    ElseIf cbKat07.Text = tempList.Items(2) Then
                        jcc3.AddJumpListItems(jLink)
                    ElseIf cbKat07.Text = tempList.Items(3) Then
                        jcc4.AddJumpListItems(jLink)
                    ElseIf cbKat07.Text = tempList.Items(4) Then
                        jcc5.AddJumpListItems(jLink)
                    ElseIf cbKat07.Text = tempList.Items(5) Then
                        jcc6.AddJumpListItems(jLink)
                    ElseIf cbKat07.Text = tempList.Items(6) Then
                        jcc7.AddJumpListItems(jLink)
                    ElseIf cbKat07.Text = tempList.Items(7) Then
                        jcc8.AddJumpListItems(jLink)
                    ElseIf cbKat07.Text = tempList.Items(8) Then
                        jcc9.AddJumpListItems(jLink)
                    ElseIf cbKat07.Text = tempList.Items(9) Then
                        jcc10.AddJumpListItems(jLink)
                    End If
                Catch ex As Exception

                End Try
                lblError07.Visible = False
            Catch
                lblError07.Visible = True
            End Try
        End If

        If chbtnPov08.Checked = True Then
            Dim jLink As JumpListLink

            Try
                If My.Computer.FileSystem.FileExists(txAdr08.Text) = False And My.Computer.FileSystem.DirectoryExists(txAdr08.Text) = False Then
                    Err.Raise(0)
                End If

                jLink = New JumpListLink(txAdr08.Text, Me.Text)
                jLink.Title = txNam08.Text
                Try
                    jLink.IconReference = New Microsoft.WindowsAPICodePack.Shell.IconReference(txIko08.Text, 0)
                Catch ex As Exception

                End Try
                jLink.Arguments = txPar08.Text

                Try
                    If cbKat08.Text = tempList.Items(0) Then
                        jcc.AddJumpListItems(jLink)
                    ElseIf cbKat08.Text = tempList.Items(1) Then
                        jcc2.AddJumpListItems(jLink)
                    ElseIf cbKat08.Text = tempList.Items(2) Then
                        jcc3.AddJumpListItems(jLink)
                    ElseIf cbKat08.Text = tempList.Items(3) Then
                        jcc4.AddJumpListItems(jLink)
                    ElseIf cbKat08.Text = tempList.Items(4) Then
                        jcc5.AddJumpListItems(jLink)
                    ElseIf cbKat08.Text = tempList.Items(5) Then
                        jcc6.AddJumpListItems(jLink)
                    ElseIf cbKat08.Text = tempList.Items(6) Then
                        jcc7.AddJumpListItems(jLink)
                    ElseIf cbKat08.Text = tempList.Items(7) Then
                        jcc8.AddJumpListItems(jLink)
                    ElseIf cbKat08.Text = tempList.Items(8) Then
                        jcc9.AddJumpListItems(jLink)
                    ElseIf cbKat08.Text = tempList.Items(9) Then
                        jcc10.AddJumpListItems(jLink)
                    End If
                Catch ex As Exception

                End Try
                lblError08.Visible = False
            Catch
                lblError08.Visible = True
            End Try
        End If

        If chbtnPov09.Checked = True Then
            Dim jLink As JumpListLink

            Try
                If My.Computer.FileSystem.FileExists(txAdr09.Text) = False And My.Computer.FileSystem.DirectoryExists(txAdr09.Text) = False Then
                    Err.Raise(0)
                End If

                jLink = New JumpListLink(txAdr09.Text, Me.Text)
                jLink.Title = txNam09.Text
                Try
                    jLink.IconReference = New Microsoft.WindowsAPICodePack.Shell.IconReference(txIko09.Text, 0)
                Catch ex As Exception

                End Try
                jLink.Arguments = txPar09.Text

                Try
                    If cbKat09.Text = tempList.Items(0) Then
                        jcc.AddJumpListItems(jLink)
                    ElseIf cbKat09.Text = tempList.Items(1) Then
                        jcc2.AddJumpListItems(jLink)
                    ElseIf cbKat09.Text = tempList.Items(2) Then
                        jcc3.AddJumpListItems(jLink)
                    ElseIf cbKat09.Text = tempList.Items(3) Then
                        jcc4.AddJumpListItems(jLink)
                    ElseIf cbKat09.Text = tempList.Items(4) Then
                        jcc5.AddJumpListItems(jLink)
                    ElseIf cbKat09.Text = tempList.Items(5) Then
                        jcc6.AddJumpListItems(jLink)
                    ElseIf cbKat09.Text = tempList.Items(6) Then
                        jcc7.AddJumpListItems(jLink)
                    ElseIf cbKat09.Text = tempList.Items(7) Then
                        jcc8.AddJumpListItems(jLink)
                    ElseIf cbKat09.Text = tempList.Items(8) Then
                        jcc9.AddJumpListItems(jLink)
                    ElseIf cbKat09.Text = tempList.Items(9) Then
                        jcc10.AddJumpListItems(jLink)
                    End If
                Catch ex As Exception

                End Try
                lblError09.Visible = False
            Catch
                lblError09.Visible = True
            End Try
        End If

        ' Last slot. After this block all ten category objects exist, whether or not any link was
        ' added to them.
        If chbtnPov10.Checked = True Then
            Dim jLink As JumpListLink

            Try
                If My.Computer.FileSystem.FileExists(txAdr10.Text) = False And My.Computer.FileSystem.DirectoryExists(txAdr10.Text) = False Then
                    Err.Raise(0)
                End If

                jLink = New JumpListLink(txAdr10.Text, Me.Text)
                jLink.Title = txNam10.Text
                Try
                    jLink.IconReference = New Microsoft.WindowsAPICodePack.Shell.IconReference(txIko10.Text, 0)
                Catch ex As Exception

                End Try
                jLink.Arguments = txPar10.Text

                Try
                    If cbKat10.Text = tempList.Items(0) Then
                        jcc.AddJumpListItems(jLink)
                    ElseIf cbKat10.Text = tempList.Items(1) Then
                        jcc2.AddJumpListItems(jLink)
                    ElseIf cbKat10.Text = tempList.Items(2) Then
                        jcc3.AddJumpListItems(jLink)
                    ElseIf cbKat10.Text = tempList.Items(3) Then
                        jcc4.AddJumpListItems(jLink)
                    ElseIf cbKat10.Text = tempList.Items(4) Then
                        jcc5.AddJumpListItems(jLink)
                    ElseIf cbKat10.Text = tempList.Items(5) Then
                        jcc6.AddJumpListItems(jLink)
                    ElseIf cbKat10.Text = tempList.Items(6) Then
                        jcc7.AddJumpListItems(jLink)
                    ElseIf cbKat10.Text = tempList.Items(7) Then
                        jcc8.AddJumpListItems(jLink)
                    ElseIf cbKat10.Text = tempList.Items(8) Then
                        jcc9.AddJumpListItems(jLink)
                    ElseIf cbKat10.Text = tempList.Items(9) Then
                        jcc10.AddJumpListItems(jLink)
                    End If
                Catch ex As Exception

                End Try
                lblError10.Visible = False
            Catch
                lblError10.Visible = True
            End Try
        End If

        ' All ten categories are handed to the jump list, including ones that received no link,
        ' such as the categories of unchecked or failed slots.
        MYjumplist.AddCustomCategories(jcc)
        MYjumplist.AddCustomCategories(jcc2)
        MYjumplist.AddCustomCategories(jcc3)
        MYjumplist.AddCustomCategories(jcc4)
        MYjumplist.AddCustomCategories(jcc5)
        MYjumplist.AddCustomCategories(jcc6)
        MYjumplist.AddCustomCategories(jcc7)
        MYjumplist.AddCustomCategories(jcc8)
        MYjumplist.AddCustomCategories(jcc9)
        MYjumplist.AddCustomCategories(jcc10)

        ' Refresh commits the categories added above to the taskbar; none of them takes effect
        ' before this call.
        MYjumplist.Refresh()
    End Sub

#End Region

#Region "Položky a kategorie"

    ''' <summary>The slot fields kept in items.ini; each key is the prefix without "tx" or "cb".</summary>
    Private ReadOnly polePoložky As String() = {"txNam", "txAdr", "txPar", "cbKat", "txIko"}

    ''' <summary>
    ''' Loads every slot from iniI, using sections "01" to "10" and keys taken from polePoložky. A
    ''' missing key gives empty text. Example: slot 4's txNam04 gets key "Nam" from section "04",
    ''' and cbKat04 gets key "Kat".
    ''' </summary>
    Private Sub NačtiPoložky()
        For i As Integer = 1 To 10
            ' The two-digit format matches both the control suffixes and the ini section names: 1
            ' becomes "01", and 10 stays "10".
            Dim číslo As String = i.ToString("00")
            For Each pole In polePoložky
                Prvek(pole, číslo).Text = iniI.ReadString(číslo, pole.Substring(2), "")
            Next
            ' The stored text is converted to Boolean implicitly. Texts such as "True" and "False"
            ' convert, other text throws InvalidCastException, and a missing key defaults to
            ' unchecked.
            CType(Prvek("chbtnPov", číslo), KryptonCheckBox).Checked = iniI.ReadString(číslo, "Pov", "False")
            ' Called directly so the slot's five fields take their Enabled state from the loaded
            ' value, whether or not the assignment above raised CheckedChanged.
            chbtnPov_CheckedChanged(Prvek("chbtnPov", číslo), EventArgs.Empty)
        Next
    End Sub

    ''' <summary>
    ''' Saves all ten slots to iniI with the same section and key scheme that NačtiPoložky reads
    ''' back. It then rebuilds the jump list from the same controls, so the saved data and the jump
    ''' list agree.
    ''' </summary>
    Private Sub ButtonSpecAny2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSpecAny2.Click
        For i As Integer = 1 To 10
            Dim číslo As String = i.ToString("00")
            For Each pole In polePoložky
                iniI.Write(číslo, pole.Substring(2), Prvek(pole, číslo).Text)
            Next
            ' The checkbox state goes under key "Pov", the key NačtiPoložky reads when it sets the
            ' checkbox.
            iniI.Write(číslo, "Pov", CType(Prvek("chbtnPov", číslo), KryptonCheckBox).Checked)
        Next
        ' A new jump list object is created before each build, so the categories zápsiJumplistu
        ' adds start from an empty list instead of joining those added to the previous object.
        MYjumplist = JumpList.CreateJumpList()
        zápsiJumplistu()
    End Sub

    ''' <summary>
    ''' Shared handler for all ten enable checkboxes. It cuts the eight-character prefix "chbtnPov"
    ''' off the sender's name to get the slot number; for example, chbtnPov07 gives "07". That
    ''' slot's five fields are then enabled or disabled to follow the checkbox. The sender is used
    ''' late-bound, so it must have Name and Checked members.
    ''' </summary>
    Private Sub chbtnPov_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chbtnPov01.CheckedChanged, chbtnPov02.CheckedChanged, _
        chbtnPov03.CheckedChanged, chbtnPov04.CheckedChanged, chbtnPov05.CheckedChanged, chbtnPov06.CheckedChanged, chbtnPov07.CheckedChanged, _
        chbtnPov08.CheckedChanged, chbtnPov09.CheckedChanged, chbtnPov10.CheckedChanged
        For Each pole In polePoložky
            Prvek(pole, sender.Name.Substring(8)).Enabled = sender.Checked
        Next
    End Sub

    ''' <summary>
    ''' Appends the categories stored in iniK to lbKategorie, then refills every slot's category box
    ''' from that list.
    ''' </summary>
    Private Sub NačtiKategorie()
        ' "Pocet" holds the count as text and is converted to Integer for the loop bound. With no
        ' count stored, the default "0" makes the loop run zero times. Keys above Pocet left in
        ' the file are never read.
        For i As Integer = 1 To iniK.ReadString("Kategorie", "Pocet", "0")
            lbKategorie.Items.Add(iniK.ReadString("Kategorie", i, ""))
        Next
        NabídniKategorie()
    End Sub

    ''' <summary>Refills every slot's category box from lbKategorie; each box keeps its text.</summary>
    Private Sub NabídniKategorie()
        For i As Integer = 1 To 10
            Dim kategorie As KryptonComboBox = Prvek("cbKat", i.ToString("00"))
            ' The text is saved before Items.Clear and put back afterwards, so each slot keeps the
            ' category text it showed. This holds even when that name was just removed from
            ' lbKategorie.
            Dim text As String = kategorie.Text
            kategorie.Items.Clear()
            For Each název In lbKategorie.Items
                kategorie.Items.Add(název)
            Next
            kategorie.Text = text
        Next
    End Sub

    ''' <summary>
    ''' Writes the current list to iniK as a count plus keys 1 to n, the layout NačtiKategorie
    ''' reads, then refreshes the slot boxes. Example: the items "Hry", "Web" and "Nástroje" give
    ''' Pocet=3 with 1="Hry", 2="Web" and 3="Nástroje". After a removal the count shrinks, so a
    ''' leftover higher key is never read back.
    ''' </summary>
    Private Sub UložKategorie()
        iniK.Write("Kategorie", "Pocet", lbKategorie.Items.Count)
        For i As Integer = 1 To lbKategorie.Items.Count
            ' The ini key is one-based while the list index is zero-based, hence i - 1.
            iniK.Write("Kategorie", i, lbKategorie.Items(i - 1))
        Next
        NabídniKategorie()
    End Sub

    ''' <summary>
    ''' Adds the typed name exactly as given; the code checks neither for empty nor for duplicate
    ''' text. It then clears the input box and saves at once, so iniK and every slot's category box
    ''' follow immediately.
    ''' </summary>
    Private Sub KryptonButton5_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton5.Click
        lbKategorie.Items.Add(tbAddKategorii.Text)
        tbAddKategorii.Text = ""
        UložKategorie()
    End Sub

    ''' <summary>
    ''' Removes the selected category and saves the shortened list. A slot box that showed that name
    ''' keeps it as its text, because NabídniKategorie restores each box's text after refilling the
    ''' items.
    ''' </summary>
    Private Sub KryptonButton4_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton4.Click
        lbKategorie.Items.Remove(lbKategorie.SelectedItem)
        UložKategorie()
    End Sub

#End Region

End Class
