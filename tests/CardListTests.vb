''' <summary>
''' Drives the cards screen of Main through its buttons, menus and list events: creating, opening,
''' renaming, copying, deleting and refreshing cards, and the caption shown on a single click. Each
''' test first writes folders and text files on disk with the FormTest helpers, then starts the form
''' and walks to the subject with Open. It then checks both the list's items and the files under the
''' subject folder. A panel slides in under timers, so every action that changes screen is followed
''' by WaitFor on the panel expected next.
''' </summary>
Public Class CardListTests
    Inherits FormTest

    <Fact>
    Public Sub CreateStaysOffWithoutANameThenWritesEveryCardFile()
        ' AddSubject writes the user and a subject with no cards, so the list starts with its
        ' placeholder entry.
        AddSubject("Notes")
        Open("Ada Lovelace", "Maths")
        Form.cmdNew.PerformClick()
        WaitFor(Form.Group_Creation)
        ' Create stays disabled while the name box is empty.
        Assert.False(Form.Group_Creation_Cards_cmdCreate.Enabled)
        Form.Group_Creation_Cards_txtName.Text = "Quiz"
        ' Pumping events again gives the form time to react to the typed name before Create is
        ' clicked.
        WaitFor(Form.Group_Creation)
        Form.Group_Creation_Cards_cmdCreate.PerformClick()
        WaitFor(Form.Group_Card)
        ' The card folder takes the typed name, and Revise maps it into the test's working folder.
        Dim Card As String = Revise("Users/Ada Lovelace/Subjects/Maths/Quiz/")
        Assert.Equal("Quiz", File.ReadAllText(Card & "Title.txt"))
        Assert.Equal("Card Info", File.ReadAllText(Card & "Info.txt"))
        Assert.Equal("Card Content", File.ReadAllText(Card & "Content.txt"))
        Assert.Equal("", File.ReadAllText(Card & "Image.txt"))
        ' The expected text comes from CStr(DateTime.Today), so it follows the machine's short
        ' date format rather than a fixed string.
        Assert.Equal(CStr(DateTime.Today), File.ReadAllText(Card & "Accessed.txt"))
        ' The layout is stored as the text "ImageLayout.Zoom", the same form AddCard writes.
        Assert.Equal("ImageLayout.Zoom", File.ReadAllText(Card & "Style.txt"))
        Assert.Equal("Current Card: Quiz", Form.Group_Card.Text)
    End Sub

    <Fact>
    Public Sub CreateWithTheNameOfACardSaysSoAndLeavesThatCard()
        ' AddCard returns the card folder without a trailing slash, hence the "/" before each file
        ' name below.
        Dim Card As String = AddCard("Quiz", "What is a prime?")
        Open("Ada Lovelace", "Maths")
        Form.mnuNewCard.PerformClick()
        WaitFor(Form.Group_Creation)
        Form.Group_Creation_Cards_txtName.Text = "Quiz"
        WaitFor(Form.Group_Creation)
        Form.Group_Creation_Cards_cmdCreate.PerformClick()
        ' A single message box, closed by the answering timer, reports the clash, and the existing
        ' card's files keep their text.
        Assert.Equal(1, Messages)
        Assert.Equal("Quiz", File.ReadAllText(Card & "/Title.txt"))
        Assert.Equal("What is a prime?", File.ReadAllText(Card & "/Info.txt"))
    End Sub

    <Fact>
    Public Sub OpenShowsTheCardAndMarksItAccessed()
        Dim Card As String = AddCard("Quiz", "What is a prime?")
        Open("Ada Lovelace", "Maths")
        Form.Group_Cards_Library.SelectedItem = "Quiz"
        Form.mnuOpenCard.PerformClick()
        WaitFor(Form.Group_Card)
        Assert.Equal("What is a prime?", Form.Group_Card_View_lblInformation.Text)
        ' Opening overwrites the text AddCard put in Accessed.txt with today's date.
        Assert.Equal(CStr(DateTime.Today), File.ReadAllText(Card & "/Accessed.txt"))
    End Sub

    <Fact>
    Public Sub RenameMovesTheCard()
        AddCard("Quiz", "Card Info")
        Open("Ada Lovelace", "Maths")
        Form.Group_Cards_Library.SelectedItem = "Quiz"
        ' The reply must be queued before the click, because the prompt opens inside the click and
        ' the timer answers it while it waits.
        Answer("Test")
        Form.Context_Cards_Rename.PerformClick()
        Assert.Equal(New Object() {"Test"}, Form.Group_Cards_Library.Items.Cast(Of Object).ToArray())
        ' Title.txt in the new folder still holds the old name, so renaming moves the folder
        ' without rewriting the title.
        Assert.Equal("Quiz", File.ReadAllText(Revise("Users/Ada Lovelace/Subjects/Maths/Test/Title.txt")))
    End Sub

    <Fact>
    Public Sub CopyKeepsTheOriginal()
        AddCard("Quiz", "Card Info")
        Open("Ada Lovelace", "Maths")
        Form.Group_Cards_Library.SelectedItem = "Quiz"
        Answer("Test")
        Form.cmdCopy.PerformClick()
        ' The list's order is not part of the check, so items are sorted before comparing.
        Assert.Equal(New Object() {"Quiz", "Test"}, Form.Group_Cards_Library.Items.Cast(Of Object).OrderBy(Function(I) I).ToArray())
        Assert.Equal("Card Info", File.ReadAllText(Revise("Users/Ada Lovelace/Subjects/Maths/Test/Info.txt")))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheCardButNoneWithNothingSelected()
        Dim Card As String = AddCard("Quiz", "Card Info")
        Open("Ada Lovelace", "Maths")
        ' With nothing selected, delete leaves the card folder in place.
        Form.mnuDeleteCard.PerformClick()
        Assert.True(Directory.Exists(Card))
        Form.Group_Cards_Library.SelectedItem = "Quiz"
        Form.mnuDeleteCard.PerformClick()
        Assert.False(Directory.Exists(Card))
        ' Removing the only card leaves the placeholder as the list's first item.
        Assert.Equal("(There Are No Cards)", Form.Group_Cards_Library.Items(0))
    End Sub

    <Fact>
    Public Sub RefreshListsNewFolders()
        AddSubject("Notes")
        Open("Ada Lovelace", "Maths")
        ' The card is written after the screen was filled, so only Refresh can make it appear.
        AddCard("Quiz", "Card Info")
        Form.Context_Cards_Refresh.PerformClick()
        Assert.Equal(New Object() {"Quiz"}, Form.Group_Cards_Library.Items.Cast(Of Object).ToArray())
    End Sub

    <Fact>
    Public Sub CaptionShowsTheInformationAndItsButtonsCloseAndOpen()
        AddCard("Quiz", "What is a prime?")
        Open("Ada Lovelace", "Maths")
        Form.Group_Cards_Library.SelectedItem = "Quiz"
        ' ListBox has no PerformClick, so Raise calls its protected OnClick.
        Raise(Form.Group_Cards_Library, "Click")
        Assert.True(Form.Group_Cards_Caption.Visible)
        Assert.Equal("Quiz", Form.Group_Cards_Caption_lblTitle.Text)
        Assert.Equal("What is a prime?", Form.Group_Cards_Caption_lblInformation.Text)
        Form.Group_Cards_Caption_cmdClose.PerformClick()
        Assert.False(Form.Group_Cards_Caption.Visible)
        Raise(Form.Group_Cards_Library, "Click")
        Form.Group_Cards_Caption_cmdOpen.PerformClick()
        WaitFor(Form.Group_Card)
    End Sub

    <Fact>
    Public Sub CaptionStaysHiddenForInformationOfNoneOrAMissingFile()
        Dim Card As String = AddCard("Quiz", "None")
        Open("Ada Lovelace", "Maths")
        Form.Group_Cards_Library.SelectedItem = "Quiz"
        Raise(Form.Group_Cards_Library, "Click")
        Assert.False(Form.Group_Cards_Caption.Visible)
        ' Each click reads Info.txt afresh: real text shows the caption, and a deleted file hides
        ' it again.
        File.WriteAllText(Card & "/Info.txt", "Card Info")
        Raise(Form.Group_Cards_Library, "Click")
        Assert.True(Form.Group_Cards_Caption.Visible)
        File.Delete(Card & "/Info.txt")
        Raise(Form.Group_Cards_Library, "Click")
        Assert.False(Form.Group_Cards_Caption.Visible)
    End Sub
End Class
