Imports System.IO
Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' Lists one entry per subject folder of CurrentUser. A user with no subject folders gets a
    ''' single placeholder item.
    ''' </summary>
    Private Sub RefreshSubjects()
        Try
            'Load Subjects
            Dim info As System.IO.DirectoryInfo
            ' Hidden first so a caption for the old selection does not stay on screen after the
            ' list is rebuilt.
            Group_Subjects_Caption.Visible = False
            ' If this throws, the Catch skips the Clear below, so the list keeps its previous
            ' items.
            Dim paths = System.IO.Directory.GetDirectories("C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/")
            Group_Subjects_Library.Items.Clear()
            For Each path In paths
                ' Only the folder's own name is listed. For example, a path ending in
                ' Subjects/History adds History, which AccessSubjects, RenameSubject and
                ' CopySubject then join back onto the user's Subjects path.
                info = New System.IO.DirectoryInfo(path)
                Group_Subjects_Library.Items.Add(info.Name)
            Next
            ' The placeholder text must match the strings compared in AccessSubjects and
            ' RenameSubject.
            If Group_Subjects_Library.Items.Count = 0 Then
                Group_Subjects_Library.Items.Add("(There Are No Subjects)")
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Routes the current selection. The placeholder or an empty selection opens subject creation
    ''' instead. Any other text becomes CurrentSubject before OpenCards runs, so every card path
    ''' built afterwards points into that subject's folder.
    ''' </summary>
    Private Sub AccessSubjects()
        If Group_Subjects_Library.Text = "(There Are No Subjects)" Or Group_Subjects_Library.Text = "" Then
            LoadSubjectCreation()
        Else
            CurrentSubject = Group_Subjects_Library.Text
            OpenCards()
        End If
    End Sub
    ''' <summary>
    ''' Renames by copying the selected subject folder to a new folder named NewName next to it,
    ''' deleting the original, and then listing the subjects again. When the placeholder or nothing
    ''' is selected, nothing happens.
    ''' </summary>
    Private Sub RenameSubject()
        Dim NewName As String
        Try
            If Group_Subjects_Library.Text = "(There Are No Subjects)" Or Group_Subjects_Library.Text = "" Then
            Else
                NewName = InputBox("Please Enter A New Name For Your Subject: " & Group_Subjects_Library.Text, "Rename Subject To")
                ' InputBox returns an empty string when cancelled, so this is also the only way
                ' out of the retry in the Catch below.
                If NewName = "" Then Exit Sub
                ' The copy runs before the delete, so the old folder is only removed once the copy
                ' has returned without error.
                My.Computer.FileSystem.CopyDirectory("C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & Group_Subjects_Library.Text, "C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & NewName)
                ' The True flag removes the old folder together with every card folder inside it,
                ' so this must stay after the copy.
                System.IO.Directory.Delete("C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & Group_Subjects_Library.Text, True)
                ' Listing again puts the new folder name in place of the old one.
                RefreshSubjects()
            End If
        Catch ex As Exception
            ' Any exception from the copy or the delete lands here, for example a name with a
            ' character that is not allowed in a path.
            MsgBox("That Name Is Not Valid")
            ' Asks again after a failure, repeating until the rename succeeds or the input is
            ' empty.
            RenameSubject()
        End Try
    End Sub
    ''' <summary>
    ''' Makes a second copy of the selected subject folder, with all its cards, under a new name in
    ''' the same Subjects folder, and keeps the original.
    ''' </summary>
    Private Sub CopySubject()
        Dim NewName As String
        Try
            If Group_Subjects_Library.Text = "(There Are No Subjects)" Or Group_Subjects_Library.Text = "" Then
            Else
                NewName = InputBox("Please Enter A Name For The Copy Of Your Subject: " & Group_Subjects_Library.Text, "Copy Subject To")
                If NewName = "" Then Exit Sub
                My.Computer.FileSystem.CopyDirectory("C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & Group_Subjects_Library.Text, "C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & NewName)
                RefreshSubjects()
            End If
        Catch ex As Exception
            MsgBox("That Name Is Not Valid")
            ' Each retry is a nested call, so the prompt comes back until a copy succeeds or the
            ' input is empty.
            CopySubject()
        End Try
    End Sub
    ''' <summary>
    ''' Switches to the card creation form. OpenCreation runs first, and then Group_Creation_Cards
    ''' is raised above the other creation forms so the name box can take the focus.
    ''' </summary>
    Private Sub LoadCardsCreation()
        ' 3 makes ClickClose return to the cards screen.
        CurrentCreation = 3
        OpenCreation()
        Group_Creation_Cards.BringToFront()
        Group_Creation_Cards_txtName.Focus()
    End Sub
    ''' <summary>
    ''' Builds a new card folder inside the current subject, named from the creation text box. It
    ''' fills the folder with the six files that LoadCard and CardCaption read, then opens the card.
    ''' An empty name makes the checked path the subject folder itself, which exists, so it is
    ''' refused with the same message as a duplicate name.
    ''' </summary>
    Private Sub CreateCard()
        Try
            If My.Computer.FileSystem.DirectoryExists("C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & Group_Creation_Cards_txtName.Text) Then
                MsgBox("That Name Is Not Valid")
                Exit Sub
            End If
            ' Windows accepts / and \ mixed, so this is the same folder as the paths built with /
            ' elsewhere.
            My.Computer.FileSystem.CreateDirectory("C:\Veldetia\Revise\Users\" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & Group_Creation_Cards_txtName.Text)
            ' Title.txt starts out as the folder name, so a new card shows its name as its title
            ' until that is edited.
            My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & Group_Creation_Cards_txtName.Text & "/Title.txt", Group_Creation_Cards_txtName.Text, True)
            ' These starting texts are what the edit boxes first show. CardCaption also displays
            ' Info.txt, so the new card's caption reads Card Info.
            My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & Group_Creation_Cards_txtName.Text & "/Info.txt", "Card Info", True)
            My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & Group_Creation_Cards_txtName.Text & "/Content.txt", "Card Content", True)
            ' An empty Image.txt means no image, and GetImage then shows Thumb's background.
            My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & Group_Creation_Cards_txtName.Text & "/Image.txt", "", True)
            ' Date.Today is turned into text by Visual Basic's implicit conversion before it is
            ' written.
            My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & Group_Creation_Cards_txtName.Text & "/Accessed.txt", Date.Today, True)
            ' This text must match a Case in GetImageStyle exactly, or the layout is not applied.
            My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & Group_Creation_Cards_txtName.Text & "/Style.txt", "ImageLayout.Zoom", True)
            ' Only reached if every file was written. A failed create leaves CurrentCard unchanged
            ' and does not open a card.
            CurrentCard = Group_Creation_Cards_txtName.Text
            OpenCard()
        Catch ex As Exception
            MsgBox("That Name Is Not Valid")
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the selected card's folder from the current subject and lists the cards again. The
    ''' placeholder and an empty selection return at once, with no prompt.
    ''' </summary>
    Private Sub DeleteCard()
        If Group_Cards_Library.Text = "(There Are No Cards)" Or Group_Cards_Library.Text = "" Then Exit Sub
        ' Passing True removes the card folder together with all its files.
        System.IO.Directory.Delete("C:\Veldetia\Revise\Users\" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & Group_Cards_Library.Text, True)
        RefreshCards()
    End Sub
    ''' <summary>
    ''' Lists the card folders of CurrentSubject the same way RefreshSubjects lists subjects, then
    ''' shows CurrentCard on the card panel. A missing subject folder throws in GetDirectories,
    ''' which skips both the Clear and the caption text.
    ''' </summary>
    Private Sub RefreshCards()
        Try
            'Load Cards
            Dim info As System.IO.DirectoryInfo
            Group_Cards_Caption.Visible = False
            Dim paths = System.IO.Directory.GetDirectories("C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & CurrentSubject)
            Group_Cards_Library.Items.Clear()
            For Each path In paths
                info = New System.IO.DirectoryInfo(path)
                Group_Cards_Library.Items.Add(info.Name)
            Next
            ' The placeholder text must match the strings compared in AccessCards and RenameCard.
            If Group_Cards_Library.Items.Count = 0 Then
                Group_Cards_Library.Items.Add("(There Are No Cards)")
            End If
            ' A CurrentCard of "" is shown as None. Any other value is shown by name, for example
            ' Current Card: Verbs.
            If CurrentCard = "" Then
                Group_Card.Text = "Current Card: None"
            Else
                Group_Card.Text = "Current Card: " & CurrentCard
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Works like AccessSubjects one level down. A real card name becomes CurrentCard before
    ''' OpenCard runs. Otherwise card creation opens.
    ''' </summary>
    Private Sub AccessCards()
        If Group_Cards_Library.Text = "(There Are No Cards)" Or Group_Cards_Library.Text = "" Then
            LoadCardsCreation()
        Else
            CurrentCard = Group_Cards_Library.Text
            OpenCard()
        End If
    End Sub
    ''' <summary>
    ''' Renames the selected card by copying its folder within CurrentSubject, deleting the old
    ''' folder and listing the cards again. As with subjects, failures prompt again.
    ''' </summary>
    Private Sub RenameCard()
        Dim NewName As String
        Try
            If Group_Cards_Library.Text = "(There Are No Cards)" Or Group_Cards_Library.Text = "" Then
            Else
                NewName = InputBox("Please Enter A New Name For Your Card: " & Group_Cards_Library.Text, "Rename Card To")
                ' As in RenameSubject, empty input is the only way out of the retry in the Catch.
                If NewName = "" Then Exit Sub
                ' The copy runs before the delete, so the old card folder is only removed after
                ' the copy returned without error.
                My.Computer.FileSystem.CopyDirectory("C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & Group_Cards_Library.Text, "C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & NewName)
                System.IO.Directory.Delete("C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & Group_Cards_Library.Text, True)
                RefreshCards()
            End If
        Catch ex As Exception
            ' A failed copy or delete, such as one caused by a name with characters not allowed in
            ' a path, shows this message and then asks for a name again.
            MsgBox("That Name Is Not Valid")
            RenameCard()
        End Try
    End Sub
    ''' <summary>
    ''' Makes a second copy of the selected card folder, with all its files, under a new name in the
    ''' same subject. After any failure it asks again, until a copy succeeds or the input is empty.
    ''' </summary>
    Private Sub CopyCard()
        Dim NewName As String
        Try
            If Group_Cards_Library.Text = "(There Are No Cards)" Or Group_Cards_Library.Text = "" Then
            Else
                NewName = InputBox("Please Enter A Name For The Copy Of Your Card: " & Group_Cards_Library.Text, "Copy Card To")
                If NewName = "" Then Exit Sub
                My.Computer.FileSystem.CopyDirectory("C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & Group_Cards_Library.Text, "C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & NewName)
                RefreshCards()
            End If
        Catch ex As Exception
            MsgBox("That Name Is Not Valid")
            CopyCard()
        End Try
    End Sub
    ''' <summary>
    ''' All steps share one Try, so a failure in any Get call skips UpdateCard and the Accessed.txt
    ''' update.
    ''' </summary>
    Private Sub LoadCard()
        Try
            ' Each Get call reads one file of the current card's folder into a shared field.
            ' CurrentUser, CurrentSubject and CurrentCard must therefore all be set before
            ' LoadCard runs.
            GetTitle()
            GetInfo()
            GetContent()
            GetImage()
            ' This runs after GetImage, so the stored layout overrides the Zoom layout that
            ' GetImage sets when an image loads.
            GetImageStyle()
            ' UpdateCard copies CardImage into SelectedImage, so it must run after all the Get
            ' calls. SaveImage writes SelectedImage back, so this value is what a save stores
            ' unless it is changed in between.
            UpdateCard()
            ' WriteAllText is called with append set to True, so the old file is deleted first.
            ' Otherwise each load would add another date to the end instead of replacing it.
            My.Computer.FileSystem.DeleteFile("C:\Veldetia\Revise\Users\" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & CurrentCard & "/Accessed.txt")
            My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & CurrentCard & "/Accessed.txt", Date.Today, True)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Copies the loaded fields into both the edit boxes and the view labels, so after each load
    ''' both panels show the same stored text.
    ''' </summary>
    Private Sub UpdateCard()
        Group_Card_Edit_txtTitle.Text = CardTitle
        Group_Card_View_lblTitle.Text = CardTitle
        Group_Card_Edit_txtInformation.Text = CardInfo
        Group_Card_View_lblInformation.Text = CardInfo
        Group_Card_Edit_txtContent.Text = CardContent
        Group_Card_View_lblContent.Text = CardContent
        SelectedImage = CardImage
    End Sub
    ''' <summary>
    ''' Reads the whole of Title.txt into CardTitle. FileName is a shared field, so after any Get or
    ''' Save call it holds only the most recent path. A missing file throws out to the Catch in
    ''' LoadCard.
    ''' </summary>
    Private Sub GetTitle()
        FileName = "C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & CurrentCard & "/Title.txt"
        Dim StreamReader As New StreamReader(FileName)
        CardTitle = StreamReader.ReadToEnd
        StreamReader.Close()
    End Sub
    ''' <summary>
    ''' Uses the same read as GetTitle. The full file text, line breaks included, goes into
    ''' CardInfo.
    ''' </summary>
    Private Sub GetInfo()
        FileName = "C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & CurrentCard & "/Info.txt"
        Dim StreamReader As New StreamReader(FileName)
        CardInfo = StreamReader.ReadToEnd
        StreamReader.Close()
    End Sub
    Private Sub GetContent()
        FileName = "C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & CurrentCard & "/Content.txt"
        Dim StreamReader As New StreamReader(FileName)
        CardContent = StreamReader.ReadToEnd
        StreamReader.Close()
    End Sub
    ''' <summary>
    ''' Image.txt holds the path of an image file on disk, not the image itself. CardImage keeps
    ''' that path so that UpdateCard can pass it on to SelectedImage.
    ''' </summary>
    Private Sub GetImage()
        FileName = "C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & CurrentCard & "/Image.txt"
        Dim StreamReader As New StreamReader(FileName)
        CardImage = StreamReader.ReadToEnd
        StreamReader.Close()
        ' An empty path shows the default image.
        If CardImage = "" Then
            ' The default picture replaces whatever the view showed before, so a card without an
            ' image does not keep the previous card's picture.
            Group_Card_View_picImage.BackgroundImage = Thumb.BackgroundImage
        Else
            Try
                ' If the file cannot be loaded as an image, the Catch resets the view to the
                ' default and clears the stored path.
                Group_Card_View_picImage.BackgroundImage = Image.FromFile(CardImage)
                Group_Card_View_picImage.BackgroundImageLayout = ImageLayout.Zoom
            Catch ex As Exception
                MsgBox("There is an Issue With Your Image, Reverting Back to Default")
                Group_Card_View_picImage.BackgroundImage = Thumb.BackgroundImage
                CardImage = ""
                ' Clearing the stored path means the next load shows the default image without
                ' this message. The delete comes first because the write below appends.
                My.Computer.FileSystem.DeleteFile("C:\Veldetia\Revise\Users\" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & CurrentCard & "/Image.txt")
                My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & CurrentCard & "/Image.txt", "", True)

            End Try

        End If
    End Sub
    ''' <summary>
    ''' Has its own Try, so a missing or unreadable Style.txt leaves both layouts unchanged without
    ''' stopping LoadCard before UpdateCard.
    ''' </summary>
    Private Sub GetImageStyle()
        Try
            FileName = "C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & CurrentCard & "/Style.txt"
            Dim StreamReader As New StreamReader(FileName)
            CardStyle = StreamReader.ReadToEnd
            StreamReader.Close()
            ' An empty style falls back to Zoom, the same as the default CreateCard writes.
            If CardStyle = "" Then
                Group_Card_Edit_Picture.BackgroundImageLayout = ImageLayout.Zoom
                Group_Card_View_picImage.BackgroundImageLayout = ImageLayout.Zoom
            Else
                ' A value matching none of these four strings leaves both layouts as they were.
                ' The strings must match what CreateCard writes to Style.txt.
                Select Case CardStyle
                    ' Example: a Style.txt holding ImageLayout.Tile sets both pictures to Tile.
                    ' Any extra character, such as a trailing line break, would make the text
                    ' match no Case.
                    Case "ImageLayout.Zoom"
                        Group_Card_Edit_Picture.BackgroundImageLayout = ImageLayout.Zoom
                        Group_Card_View_picImage.BackgroundImageLayout = ImageLayout.Zoom
                    Case "ImageLayout.Tile"
                        Group_Card_Edit_Picture.BackgroundImageLayout = ImageLayout.Tile
                        Group_Card_View_picImage.BackgroundImageLayout = ImageLayout.Tile
                    Case "ImageLayout.Center"
                        Group_Card_Edit_Picture.BackgroundImageLayout = ImageLayout.Center
                        Group_Card_View_picImage.BackgroundImageLayout = ImageLayout.Center
                    Case "ImageLayout.Stretch"
                        Group_Card_Edit_Picture.BackgroundImageLayout = ImageLayout.Stretch
                        Group_Card_View_picImage.BackgroundImageLayout = ImageLayout.Stretch
                End Select
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes the edit boxes and SelectedImage into the files of CurrentCard's folder, then reloads
    ''' them. The files written belong to whichever card was last opened.
    ''' </summary>
    Private Sub SaveCard()
        SaveTitle()
        SaveInfo()
        SaveContent()
        ' SaveImage writes SelectedImage. LoadCard set it from Image.txt, and the Browse or Reset
        ' buttons may have changed it since.
        SaveImage()
        ' Rereading after the writes makes the view labels show what was stored. Style.txt is not
        ' written here and keeps its value.
        LoadCard()
    End Sub
    ''' <summary>
    ''' Only the edit box is saved. The view label is refreshed from the file by the LoadCard that
    ''' follows in SaveCard.
    ''' </summary>
    Private Sub SaveTitle()
        FileName = "C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & CurrentCard & "/Title.txt"
        ' A StreamWriter opened with only a path overwrites the file, unlike the appending
        ' WriteAllText calls.
        Dim StreamWriter As New StreamWriter(FileName)
        StreamWriter.Write(Group_Card_Edit_txtTitle.Text)
        StreamWriter.Close()
    End Sub
    Private Sub SaveInfo()
        FileName = "C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & CurrentCard & "/Info.txt"
        Dim StreamWriter As New StreamWriter(FileName)
        StreamWriter.Write(Group_Card_Edit_txtInformation.Text)
        StreamWriter.Close()
    End Sub
    Private Sub SaveContent()
        FileName = "C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & CurrentCard & "/Content.txt"
        Dim StreamWriter As New StreamWriter(FileName)
        StreamWriter.Write(Group_Card_Edit_txtContent.Text)
        StreamWriter.Close()
    End Sub
    ''' <summary>
    ''' Writes the text that GetImageStyle reads back, such as "ImageLayout.Zoom".
    ''' </summary>
    Private Sub SaveImageStyle(ByVal Style As ImageLayout)
        ' Both pictures change and the file is written straight away, so a layout picked from the
        ' menu is kept even if the card itself is never saved.
        Group_Card_Edit_Picture.BackgroundImageLayout = Style
        Group_Card_View_picImage.BackgroundImageLayout = Style
        FileName = "C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & CurrentCard & "/Style.txt"
        Dim StreamWriter As New StreamWriter(FileName)
        ' ImageLayout.Center.ToString gives Center, so the file holds ImageLayout.Center, one of
        ' the four strings that GetImageStyle matches.
        StreamWriter.Write("ImageLayout." & Style.ToString)
        StreamWriter.Close()
    End Sub
    ''' <summary>
    ''' An empty SelectedImage writes an empty Image.txt, which GetImage treats as no image and
    ''' shows the default picture.
    ''' </summary>
    Private Sub SaveImage()
        FileName = "C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & CurrentCard & "/Image.txt"
        Dim StreamWriter As New StreamWriter(FileName)
        StreamWriter.Write(SelectedImage)
        StreamWriter.Close()
    End Sub
    ''' <summary>
    ''' Steps back one screen from whichever panel is active. On the users screen it exits the
    ''' application, creation returns to the screen that opened it, cards go back to subjects and a
    ''' card goes back to cards.
    ''' </summary>
    Private Sub ClickClose()
        ' The code treats the panel at X = 0 as the active screen. These are separate Ifs, so each
        ' later check sees the positions after any earlier Open call has moved the panels.
        If Group_Users.Location.X = 0 Then
            Application.Exit()
        End If
        If Group_Subjects.Location.X = 0 Then
            OpenUsers()
        End If
        If Group_Creation.Location.X = 0 Then
            ' CurrentCreation records which screen opened the creation panel. 1 returns to users,
            ' 2 to subjects and 3 to cards.
            Select Case CurrentCreation
                ' For example, after LoadCardsCreation has set CurrentCreation to 3, closing the
                ' creation panel calls OpenCards. Any other value matches no Case and calls
                ' nothing.
                Case Is = 1
                    OpenUsers()
                Case Is = 2
                    OpenSubjects()
                Case Is = 3
                    OpenCards()
            End Select
        End If
        If Group_Cards.Location.X = 0 Then
            OpenSubjects()
        End If
        If Group_Card.Location.X = 0 Then
            OpenCards()
        End If
        ' ImageExpanded is closed on every Close click, whatever screen is showing.
        Try
            ' Any exception from closing ImageExpanded is ignored.
            ImageExpanded.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Opens the creation form that belongs to the list on screen. On any other panel nothing
    ''' happens.
    ''' </summary>
    Private Sub ClickNew()
        If Group_Users.Location.X = 0 Then
            LoadUserCreation()
        End If
        If Group_Subjects.Location.X = 0 Then
            LoadSubjectCreation()
        End If
        If Group_Cards.Location.X = 0 Then
            LoadCardsCreation()
        End If
    End Sub
    ''' <summary>
    ''' Opens the selected user, subject or card for the list on screen. On a card it switches to
    ''' editing instead.
    ''' </summary>
    Private Sub ClickOpen()
        If Group_Users.Location.X = 0 Then
            AccessUser()
        End If
        If Group_Subjects.Location.X = 0 Then
            AccessSubjects()
        End If
        If Group_Cards.Location.X = 0 Then
            AccessCards()
        End If
        If Group_Card.Location.X = 0 Then
            ' Reloading puts the stored text into the edit boxes, so editing starts from what is
            ' on disk.
            LoadCard()
            ' Raising the edit panel and the View button together puts the card in edit mode.
            ' ClickSave raises the opposite pair.
            Group_Card_Edit.BringToFront()
            Group_Card_cmdView.BringToFront()
        End If
    End Sub
    ''' <summary>
    ''' Acts only on the card screen. SaveCard writes and rereads the files, and then the view panel
    ''' and the Edit button are raised, leaving edit mode.
    ''' </summary>
    Private Sub ClickSave()
        If Group_Card.Location.X = 0 Then
            SaveCard()
            LoadCard()
            Group_Card_View.BringToFront()
            Group_Card_cmdEdit.BringToFront()
        End If
    End Sub
    Private Sub ClickUndo()
        If Group_Users.Location.X = 0 Then
        End If
        If Group_Subjects.Location.X = 0 Then
        End If
        If Group_Loading.Location.X = 0 Then
        End If
        If Group_Creation.Location.X = 0 Then
        End If
        If Group_Cards.Location.X = 0 Then
        End If
        If Group_Card.Location.X = 0 Then
            ' TextBoxBase covers both TextBox and RichTextBox, so any focused text box of either
            ' kind undoes its last change.
            If TypeOf ActiveControl Is TextBoxBase Then
                CType(ActiveControl, TextBoxBase).Undo()
            End If
        End If
    End Sub
    Private Sub ClickRedo()
        If Group_Users.Location.X = 0 Then
        End If
        If Group_Subjects.Location.X = 0 Then
        End If
        If Group_Loading.Location.X = 0 Then
        End If
        If Group_Creation.Location.X = 0 Then
        End If
        If Group_Cards.Location.X = 0 Then
        End If
        If Group_Card.Location.X = 0 Then
            ' Only the rich text boxes keep a redo; the title box has none.
            If TypeOf ActiveControl Is RichTextBox Then
                CType(ActiveControl, RichTextBox).Redo()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Copy does different things on different screens. On the list screens it duplicates a user,
    ''' subject or card folder, and on the card screen it copies the selected text.
    ''' </summary>
    Private Sub ClickCopy()
        If Group_Users.Location.X = 0 Then
            CopyUser()
        End If
        If Group_Subjects.Location.X = 0 Then
            CopySubject()
        End If
        If Group_Cards.Location.X = 0 Then
            CopyCard()
        End If
        If Group_Card.Location.X = 0 Then
            CopyText()
        End If
    End Sub
    Private Sub ClickCut()
        If Group_Card.Location.X = 0 Then
            CutText()
        End If
    End Sub
    Private Sub ClickPaste()
        If Group_Card.Location.X = 0 Then
            PasteText()
        End If
    End Sub
    ''' <summary>
    ''' These act on the card's edit box that has the focus, through Main's own Clipboard string.
    ''' </summary>
    Private Sub CopyText()
        ' Only the selected text is taken. With nothing selected, Clipboard becomes an empty
        ' string, so a later paste inserts nothing.
        If TypeOf ActiveControl Is TextBoxBase Then
            Clipboard = CType(ActiveControl, TextBoxBase).SelectedText
        End If
    End Sub
    Private Sub CutText()
        If TypeOf ActiveControl Is TextBoxBase Then
            ' CopyText must run before the selection is cleared, or it would store an empty
            ' string.
            CopyText()
            CType(ActiveControl, TextBoxBase).SelectedText = ""
        End If
    End Sub
    Private Sub PasteText()
        If TypeOf ActiveControl Is TextBoxBase Then
            ' Assigning SelectedText replaces the current selection, or inserts the text at the
            ' caret when nothing is selected.
            CType(ActiveControl, TextBoxBase).SelectedText = Clipboard
        End If
    End Sub
    ''' <summary>
    ''' Goes straight back to the user list from the subjects, creation, cards or card screen. On
    ''' the users screen itself nothing happens.
    ''' </summary>
    Private Sub ClickLogout()
        If Group_Subjects.Location.X = 0 Then
            OpenUsers()
        End If
        If Group_Creation.Location.X = 0 Then
            OpenUsers()
        End If
        If Group_Cards.Location.X = 0 Then
            OpenUsers()
        End If
        If Group_Card.Location.X = 0 Then
            OpenUsers()
        End If
    End Sub
    ''' <summary>
    ''' Clears the fields of all three creation forms at once, so the one handler shared by the
    ''' three Reset buttons does not need to check which form is showing.
    ''' </summary>
    Private Sub ResetCreation()
        Group_Creation_User_txtFirstName.Text = ""
        Group_Creation_User_txtLastName.Text = ""
        Group_Creation_User_txtUsername.Text = ""
        Group_Creation_Subjects_txtName.Text = ""
        Group_Creation_Subjects_txtNotes.Text = ""
        Group_Creation_Cards_txtName.Text = ""
    End Sub
    ''' <summary>
    ''' Deletes at the level of the list on screen. On the card screen nothing happens.
    ''' </summary>
    Private Sub ClickDelete()
        If Group_Users.Location.X = 0 Then
            DeleteUser()
        End If
        If Group_Subjects.Location.X = 0 Then
            DeleteSubject()
        End If
        If Group_Cards.Location.X = 0 Then
            DeleteCard()
        End If
    End Sub
    Private Sub ClickRename()
        If Group_Users.Location.X = 0 Then
            RenameUser()
        End If
        If Group_Subjects.Location.X = 0 Then
            RenameSubject()
        End If
        If Group_Cards.Location.X = 0 Then
            RenameCard()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds all three lists whatever screen is showing. RefreshSubjects and RefreshCards each
    ''' catch their own errors, so a missing folder for an unset user or subject does not stop the
    ''' other list.
    ''' </summary>
    Private Sub ClickRefresh()
        RefreshUsers()
        RefreshSubjects()
        RefreshCards()
    End Sub
    ''' <summary>
    ''' Shows the selected subject's notes file in a caption panel titled with the subject's name.
    ''' It reads from the list selection rather than from CurrentSubject, so it works before a
    ''' subject is opened.
    ''' </summary>
    Private Sub SubjectCaption()
        Try
            FileName = "C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & Group_Subjects_Library.Text & "/Subject Notes.txt"
            Dim StreamReader As New StreamReader(FileName)
            Dim Contents As String
            Contents = StreamReader.ReadToEnd
            StreamReader.Close()
            ' "None" is treated like empty notes. A missing notes file also hides the caption
            ' through the Catch.
            If Contents = "" Or Contents = "None" Then
                Group_Subjects_Caption.Visible = False
            Else
                Group_Subjects_Caption.Visible = True
                Group_Subjects_Caption_lblInformation.Text = Contents
                Group_Subjects_Caption_lblTitle.Text = Group_Subjects_Library.Text
            End If
        Catch ex As Exception
            Group_Subjects_Caption.Visible = False
        End Try
    End Sub
    ''' <summary>
    ''' Reads Creation.txt from the selected user's Info folder and puts it right after the fixed
    ''' sentence. The stored text therefore has to read well after the words "created on the".
    ''' </summary>
    Private Sub UserCaption()
        Try
            FileName = "C:/Veldetia/Revise/Users/" & Group_Users_Library.Text & "/Info/Creation.txt"
            Dim StreamReader As New StreamReader(FileName)
            Dim Contents As String
            Contents = StreamReader.ReadToEnd
            StreamReader.Close()
            ' "None" is treated like an empty date. A missing Creation.txt hides the caption
            ' through the Catch.
            If Contents = "" Or Contents = "None" Then
                Group_Users_Caption.Visible = False
            Else
                Group_Users_Caption.Visible = True
                Group_Users_Caption_lblInformation.Text = "This account was created on the " & Contents
                Group_Users_Caption_lblTitle.Text = Group_Users_Library.Text
            End If
        Catch ex As Exception
            Group_Users_Caption.Visible = False
        End Try
    End Sub
    ''' <summary>
    ''' Shows the selected card's Info.txt, the same text that is edited as the card's information,
    ''' so a new card's caption reads Card Info until that text is changed.
    ''' </summary>
    Private Sub CardCaption()
        Try
            FileName = "C:/Veldetia/Revise/Users/" & CurrentUser & "/Subjects/" & CurrentSubject & "/" & Group_Cards_Library.Text & "/Info.txt"
            Dim StreamReader As New StreamReader(FileName)
            Dim Contents As String
            Contents = StreamReader.ReadToEnd
            StreamReader.Close()
            ' As in the other captions, None counts as empty.
            If Contents = "" Or Contents = "None" Then
                Group_Cards_Caption.Visible = False
            Else
                Group_Cards_Caption.Visible = True
                Group_Cards_Caption_lblInformation.Text = Contents
                Group_Cards_Caption_lblTitle.Text = Group_Cards_Library.Text
            End If
        Catch ex As Exception
            Group_Cards_Caption.Visible = False
        End Try
    End Sub
#Region "Toolbar And Menus"
    ''' <summary>
    ''' The toolbar button and the menu item both run the same screen-dependent command.
    ''' </summary>
    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click, mnuNew.Click
        ClickNew()
    End Sub
    ''' <summary>
    ''' The card's Edit button shares this handler, so it reaches the card branch of ClickOpen and
    ''' switches to edit mode.
    ''' </summary>
    Private Sub cmdOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen.Click, mnuOpen.Click, Group_Card_cmdEdit.Click, mnuEdit.Click
        ClickOpen()
    End Sub
    ''' <summary>
    ''' The card's View button shares this handler, so leaving edit mode with it saves the card
    ''' first.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click, mnuSave.Click, Group_Card_cmdView.Click
        ClickSave()
    End Sub
    Private Sub cmdUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUndo.Click, mnuUndo.Click
        ClickUndo()
    End Sub
    Private Sub cmdRedo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRedo.Click, mnuRedo.Click
        ClickRedo()
    End Sub
    Private Sub cmdCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopy.Click, mnuCopy.Click
        ClickCopy()
    End Sub
    Private Sub cmdCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCut.Click, mnuCut.Click
        ClickCut()
    End Sub
    Private Sub cmdPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPaste.Click, mnuPaste.Click
        ClickPaste()
    End Sub
    Private Sub cmdRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRename.Click
        ClickRename()
    End Sub
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ClickDelete()
    End Sub
    Private Sub cmdLogout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLogout.Click, mnuLogout.Click
        ClickLogout()
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ClickClose()
    End Sub
    ''' <summary>
    ''' Exits at once from any screen, unlike Close, which exits only from the user list.
    ''' </summary>
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Application.Exit()
    End Sub
#End Region
#Region "Users"
    Private Sub Context_User_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Context_User_New.Click
        LoadUserCreation()
    End Sub
    ''' <summary>
    ''' Double-clicking a user in the list opens it, just as the context Open item and the caption's
    ''' Open button do.
    ''' </summary>
    Private Sub Context_User_Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Context_User_Open.Click, Group_Users_Caption_cmdOpen.Click, Group_Users_Library.DoubleClick
        AccessUser()
    End Sub
    Private Sub Context_User_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Context_User_Edit.Click
        RenameUser()
    End Sub
    Private Sub Context_User_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Context_User_Delete.Click
        DeleteUser()
    End Sub
    Private Sub Context_User_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Context_User_Refresh.Click
        RefreshUsers()
    End Sub
    ''' <summary>
    ''' A single click shows the caption for the clicked user. A double click also runs AccessUser
    ''' through the handler above.
    ''' </summary>
    Private Sub Group_Users_Library_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Group_Users_Library.Click
        UserCaption()
    End Sub
    Private Sub Group_Users_Caption_cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Group_Users_Caption_cmdClose.Click
        Group_Users_Caption.Visible = False
    End Sub
#End Region
#Region "Subjects"
    Private Sub Context_Subject_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Context_Subject_New.Click
        LoadSubjectCreation()
    End Sub
    Private Sub Context_Subject_Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Context_Subject_Open.Click, Group_Subjects_Caption_cmdOpen.Click, Group_Subjects_Library.DoubleClick
        AccessSubjects()
    End Sub
    Private Sub Context_Subject_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Context_Subject_Edit.Click
        RenameSubject()
    End Sub
    Private Sub Context_Subject_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Context_Subject_Delete.Click
        DeleteSubject()
    End Sub
    Private Sub Context_Subject_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Context_Subject_Refresh.Click
        RefreshSubjects()
    End Sub
    ''' <summary>
    ''' The caption follows each clicked item, and SubjectCaption hides it when the item has no
    ''' readable notes.
    ''' </summary>
    Private Sub Group_Subjects_Library_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Group_Subjects_Library.Click
        SubjectCaption()
    End Sub
    Private Sub Group_Subjects_Caption_cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Group_Subjects_Caption_cmdClose.Click
        Group_Subjects_Caption.Visible = False
    End Sub
#End Region
#Region "Cards"
    ''' <summary>
    ''' Opens card creation directly, without the screen check that ClickNew makes.
    ''' </summary>
    Private Sub mnuNewCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNewCard.Click
        LoadCardsCreation()
    End Sub
    Private Sub mnuOpenCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpenCard.Click, Group_Cards_Caption_cmdOpen.Click, Group_Cards_Library.DoubleClick
        AccessCards()
    End Sub
    Private Sub Context_Cards_Rename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Context_Cards_Rename.Click
        RenameCard()
    End Sub
    ''' <summary>
    ''' Deletes the selected card with no confirmation prompt.
    ''' </summary>
    Private Sub mnuDeleteCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteCard.Click
        DeleteCard()
    End Sub
    Private Sub Context_Cards_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Context_Cards_Refresh.Click
        RefreshCards()
    End Sub
    Private Sub Group_Cards_Library_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Group_Cards_Library.Click
        CardCaption()
    End Sub
    Private Sub Group_Cards_Caption_cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Group_Cards_Caption_cmdClose.Click
        Group_Cards_Caption.Visible = False
    End Sub
#End Region
#Region "Creation"
    Private Sub Group_Creation_User_cmdCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Group_Creation_User_cmdCreate.Click
        CreateUser()
    End Sub
    Private Sub Group_Creation_Subjects_cmdCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Group_Creation_Subjects_cmdCreate.Click
        CreateSubject()
    End Sub
    ''' <summary>
    ''' CreateCard reads the name from Group_Creation_Cards_txtName and opens the card once every
    ''' file has been written.
    ''' </summary>
    Private Sub Group_Creation_Cards_cmdCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Group_Creation_Cards_cmdCreate.Click
        CreateCard()
    End Sub
    Private Sub Group_Creation_User_cmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Group_Creation_User_cmdReset.Click, Group_Creation_Subjects_cmdReset.Click, Group_Creation_Cards_cmdReset.Click
        ResetCreation()
    End Sub
#End Region
#Region "Card"
    ''' <summary>
    ''' Switches to the view without saving. The view labels keep the last loaded text, and unsaved
    ''' edits stay in the edit boxes.
    ''' </summary>
    Private Sub mnuPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPreview.Click
        Group_Card_View.BringToFront()
        Group_Card_cmdEdit.BringToFront()
    End Sub
    ''' <summary>
    ''' The chosen path goes into SelectedImage at once but reaches Image.txt only when the card is
    ''' saved. The edit preview loads the file straight away.
    ''' </summary>
    Private Sub Group_Card_Edit_cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Group_Card_Edit_cmdBrowse.Click
        If ImageFinder.ShowDialog() = Windows.Forms.DialogResult.OK Then
            SelectedImage = ImageFinder.FileName
            Group_Card_Edit_Picture.BackgroundImage = Image.FromFile(SelectedImage)
        End If
    End Sub
    ''' <summary>
    ''' Clears the image choice. The next save writes an empty Image.txt, which GetImage shows as
    ''' Thumb's background.
    ''' </summary>
    Private Sub Group_Card_Edit_cmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Group_Card_Edit_cmdReset.Click
        SelectedImage = ""
        Group_Card_Edit_Picture.BackgroundImage = Thumb.BackgroundImage
    End Sub
    ''' <summary>
    ''' Each of the four layout items saves its layout right away through SaveImageStyle.
    ''' </summary>
    Private Sub mnuCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCenter.Click
        SaveImageStyle(ImageLayout.Center)
    End Sub
    Private Sub mnuStretch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStretch.Click
        SaveImageStyle(ImageLayout.Stretch)
    End Sub
    Private Sub mnuTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTile.Click
        SaveImageStyle(ImageLayout.Tile)
    End Sub
    Private Sub mnuZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuZoom.Click
        SaveImageStyle(ImageLayout.Zoom)
    End Sub
    ''' <summary>
    ''' Clicking the view picture or the larger-image menu item shows whatever the view picture
    ''' holds, the default included, in ImageExpanded, which ClickClose later closes.
    ''' </summary>
    Private Sub Group_Card_View_picImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Group_Card_View_picImage.Click, mnuLargerImage.Click
        ImageExpanded.Picture.BackgroundImage = Group_Card_View_picImage.BackgroundImage
        ImageExpanded.Show()
    End Sub
#End Region
End Class
