''' <summary>
''' Tests the single-card screen: switching between the view and edit panels, saving edits, choosing
''' and resetting an image, keeping the image layout, the larger-image window, and the clipboard and
''' undo commands. Each test writes a card with AddCard and opens it through the user, subject and
''' card lists. Which of the two overlapping panels is showing is read from their order in
''' Group_Card's controls by InFront. Saving is checked by reading the card's text files after
''' switching back to view.
''' </summary>
Public Class CardTests
    Inherits FormTest

    ''' <summary>
    ''' A lower child index is nearer the front, so the panel is in front when its index is below
    ''' the other's; the edit panel is compared with the view panel, and any other control is
    ''' compared with the edit panel.
    ''' </summary>
    Private Function InFront(ByVal Panel As Control) As Boolean
        Return Form.Group_Card.Controls.GetChildIndex(Panel) < Form.Group_Card.Controls.GetChildIndex(If(Panel Is Form.Group_Card_Edit, Form.Group_Card_View, Form.Group_Card_Edit))
    End Function

    <Fact>
    Public Sub EditThenSaveAndViewStoresTheCard()
        Dim Card As String = AddCard("Quiz", "Card Info")
        Open("Ada Lovelace", "Maths", "Quiz")
        ' A freshly opened card shows its view panel.
        Assert.True(InFront(Form.Group_Card_View))
        Form.Group_Card_cmdEdit.PerformClick()
        Assert.True(InFront(Form.Group_Card_Edit))
        Form.Group_Card_Edit_txtTitle.Text = "Primes"
        Form.Group_Card_Edit_txtInformation.Text = "What is a prime?"
        Form.Group_Card_Edit_txtContent.Text = "A number with two factors"
        ' Switching back to view writes the edit boxes to the card's files and refreshes the view
        ' label.
        Form.Group_Card_cmdView.PerformClick()
        Assert.True(InFront(Form.Group_Card_View))
        Assert.Equal("Primes", File.ReadAllText(Card & "/Title.txt"))
        Assert.Equal("A number with two factors", File.ReadAllText(Card & "/Content.txt"))
        Assert.Equal("What is a prime?", Form.Group_Card_View_lblInformation.Text)
        ' The menu items switch panels just as the buttons do.
        Form.mnuEdit.PerformClick()
        Assert.True(InFront(Form.Group_Card_Edit))
        Form.mnuPreview.PerformClick()
        Assert.True(InFront(Form.Group_Card_View))
    End Sub

    <Fact>
    Public Sub BrowsedImageIsSavedAndShownAndResetClearsIt()
        Dim Card As String = AddCard("Quiz", "Card Info")
        ' Under Mono the dialog makes thumbnails of the images in the folder it opens, and closing it while
        ' it does can hang. So it opens in the working folder, whatever an earlier run left in ~/.mono,
        ' and the picture is kept in a folder of its own.
        Dim Picture As String = Path.Combine(Directory.CreateDirectory(Path.Combine(Folder, "Pictures")).FullName, "picture.png")
        ' A 4 by 4 bitmap gives a width that is easy to check on both picture boxes.
        Using Bitmap As New Bitmap(4, 4)
            Bitmap.Save(Picture, Imaging.ImageFormat.Png)
        End Using
        Open("Ada Lovelace", "Maths", "Quiz")
        Form.cmdOpen.PerformClick()
        ' The dialog's starting folder is set just before Browse, so the dialog opens in the
        ' working folder.
        Form.ImageFinder.InitialDirectory = Folder
        ' The timer types this path into the dialog's file name box and clicks Open.
        Answer(Picture)
        Form.Group_Card_Edit_cmdBrowse.PerformClick()
        Assert.Equal(4, Form.Group_Card_Edit_Picture.BackgroundImage.Width)
        Form.cmdSave.PerformClick()
        ' Image.txt stores the full path that was chosen, not a copy of the picture.
        Assert.Equal(Picture, File.ReadAllText(Card & "/Image.txt"))
        Assert.Equal(4, Form.Group_Card_View_picImage.BackgroundImage.Width)
        Form.mnuEdit.PerformClick()
        Form.Group_Card_Edit_cmdReset.PerformClick()
        ' Reset puts back the shared Thumb image; Assert.Same checks it is that very object.
        Assert.Same(Form.Thumb.BackgroundImage, Form.Group_Card_Edit_Picture.BackgroundImage)
        Form.Group_Card_cmdView.PerformClick()
        ' After a reset, going back to view empties Image.txt.
        Assert.Equal("", File.ReadAllText(Card & "/Image.txt"))
        Assert.Same(Form.Thumb.BackgroundImage, Form.Group_Card_View_picImage.BackgroundImage)
    End Sub

    <Fact>
    Public Sub AnImageThatWillNotLoadIsForgottenWithAMessage()
        Dim Card As String = AddCard("Quiz", "Card Info")
        ' A path to a file that does not exist makes the image fail to load on open.
        File.WriteAllText(Card & "/Image.txt", Path.Combine(Folder, "missing.png"))
        Open("Ada Lovelace", "Maths", "Quiz")
        ' The failure shows one message, empties Image.txt so it is not tried again, and falls
        ' back to the Thumb image.
        Assert.Equal(1, Messages)
        Assert.Equal("", File.ReadAllText(Card & "/Image.txt"))
        Assert.Same(Form.Thumb.BackgroundImage, Form.Group_Card_View_picImage.BackgroundImage)
    End Sub

    <Fact>
    Public Sub ChosenStyleIsStoredAndComesBackOnTheNextLoad()
        Dim Card As String = AddCard("Quiz", "Card Info")
        Open("Ada Lovelace", "Maths", "Quiz")
        ' Choosing a style writes Style.txt at once and applies the layout to the edit picture.
        Form.mnuStretch.PerformClick()
        Assert.Equal("ImageLayout.Stretch", File.ReadAllText(Card & "/Style.txt"))
        Assert.Equal(ImageLayout.Stretch, Form.Group_Card_Edit_Picture.BackgroundImageLayout)
        Form.cmdClose.PerformClick()
        WaitFor(Form.Group_Cards)
        ' The view picture is set to another layout by hand, so the check below passes only if
        ' reopening reads Style.txt again.
        Form.Group_Card_View_picImage.BackgroundImageLayout = ImageLayout.None
        Form.Group_Cards_Library.SelectedItem = "Quiz"
        Form.cmdOpen.PerformClick()
        WaitFor(Form.Group_Card)
        Assert.Equal(ImageLayout.Stretch, Form.Group_Card_View_picImage.BackgroundImageLayout)
    End Sub

    <Fact>
    Public Sub LargerImageShowsTheCardsImageAndClosesWithTheCard()
        AddCard("Quiz", "Card Info")
        Open("Ada Lovelace", "Maths", "Quiz")
        Raise(Form.Group_Card_View_picImage, "Click")
        ' Single fails unless exactly one ImageExpanded window is open.
        Dim Expanded As ImageExpanded = Application.OpenForms.OfType(Of ImageExpanded).Single()
        Assert.Same(Form.Group_Card_View_picImage.BackgroundImage, Expanded.Picture.BackgroundImage)
        Form.cmdClose.PerformClick()
        ' Closing the card also disposes the window it opened.
        Assert.True(Expanded.IsDisposed)
        Form.mnuLargerImage.PerformClick()
        Expanded = Application.OpenForms.OfType(Of ImageExpanded).Single()
        Expanded.cmdZoom.PerformClick()
        Assert.Equal(ImageLayout.Zoom, Expanded.Picture.BackgroundImageLayout)
        Expanded.cmdClose.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of ImageExpanded))
    End Sub

    <Fact>
    Public Sub CopyCutAndPasteMoveTextBetweenTheEditBoxes()
        AddCard("Quiz", "What is a prime?")
        Open("Ada Lovelace", "Maths", "Quiz")
        Form.Group_Card_cmdEdit.PerformClick()
        Form.ActiveControl = Form.Group_Card_Edit_txtInformation
        ' Position 8 with length 7 selects "a prime" in "What is a prime?".
        Form.Group_Card_Edit_txtInformation.Select(8, 7)
        ' Copy, cut and paste act on the form's active control, so ActiveControl is set before
        ' each command.
        Form.cmdCopy.PerformClick()
        Form.ActiveControl = Form.Group_Card_Edit_txtContent
        Form.Group_Card_Edit_txtContent.SelectAll()
        Form.mnuPaste.PerformClick()
        Assert.Equal("a prime", Form.Group_Card_Edit_txtContent.Text)
        Form.ActiveControl = Form.Group_Card_Edit_txtTitle
        Form.Group_Card_Edit_txtTitle.SelectAll()
        ' Cutting the whole title empties the box and puts "Quiz" on the clipboard.
        Form.cmdCut.PerformClick()
        Assert.Equal("", Form.Group_Card_Edit_txtTitle.Text)
        Form.ActiveControl = Form.Group_Card_Edit_txtContent
        Form.Group_Card_Edit_txtContent.Select(0, 0)
        Form.cmdPaste.PerformClick()
        ' Pasting at position 0 puts "Quiz" in front of "a prime", giving "Quiza prime".
        Assert.Equal("Quiza prime", Form.Group_Card_Edit_txtContent.Text)
    End Sub

    <Fact>
    Public Sub UndoAndRedoTheLastEdit()
        AddCard("Quiz", "Card Info")
        Open("Ada Lovelace", "Maths", "Quiz")
        Form.Group_Card_cmdEdit.PerformClick()
        Form.ActiveControl = Form.Group_Card_Edit_txtContent
        ' Position 12 is the end of "Card Content", which is 12 characters long.
        Form.Group_Card_Edit_txtContent.Select(12, 0)
        Form.Group_Card_Edit_txtContent.SelectedText = "!"
        ' Undo removes the typed "!", and redo below puts it back.
        Form.cmdUndo.PerformClick()
        Assert.Equal("Card Content", Form.Group_Card_Edit_txtContent.Text)
        Form.mnuRedo.PerformClick()
        Assert.Equal("Card Content!", Form.Group_Card_Edit_txtContent.Text)
    End Sub
End Class
