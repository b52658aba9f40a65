''' <summary>
''' Drives the subjects screen of one user: creating a subject with notes, opening it, renaming,
''' copying, deleting, refreshing, and the caption that shows a subject's notes. Tests write the
''' user and subject folders with the FormTest helpers, open the user, and read Subject Notes.txt
''' afterwards to check what moved or was written. Replies to rename and copy prompts are queued
''' with Answer before the click, and Prompts and Messages count the dialogs the timer closed.
''' </summary>
Public Class SubjectTests
    Inherits FormTest

    <Fact>
    Public Sub CreateStaysOffWithoutANameThenWritesTheNotes()
        AddUser("Ada", "Lovelace")
        Open("Ada Lovelace")
        Form.Context_Subject_New.PerformClick()
        WaitFor(Form.Group_Creation)
        ' Create stays disabled until a name is typed.
        Assert.False(Form.Group_Creation_Subjects_cmdCreate.Enabled)
        Form.Group_Creation_Subjects_txtName.Text = "Maths"
        Form.Group_Creation_Subjects_txtNotes.Text = "Algebra first"
        ' Pumping events gives the form time to react to the typed name before Create is clicked.
        WaitFor(Form.Group_Creation)
        Form.Group_Creation_Subjects_cmdCreate.PerformClick()
        WaitFor(Form.Group_Cards)
        Assert.Equal("Algebra first", File.ReadAllText(Revise("Users/Ada Lovelace/Subjects/Maths/Subject Notes.txt")))
        ' A new subject opens straight onto an empty cards list showing its placeholder.
        Assert.Equal("(There Are No Cards)", Form.Group_Cards_Library.Items(0))
    End Sub

    <Fact>
    Public Sub OpenShowsTheSubjectsCards()
        AddCard("Quiz", "Card Info")
        Open("Ada Lovelace", "Maths")
        Assert.Equal(New Object() {"Quiz"}, Form.Group_Cards_Library.Items.Cast(Of Object).ToArray())
    End Sub

    <Fact>
    Public Sub RenameMovesTheSubject()
        AddSubject("Algebra first")
        Open("Ada Lovelace")
        Form.Group_Subjects_Library.SelectedItem = "Maths"
        Answer("Physics")
        Form.Context_Subject_Edit.PerformClick()
        Assert.Equal(New Object() {"Physics"}, Form.Group_Subjects_Library.Items.Cast(Of Object).ToArray())
        ' The notes file moves with the renamed folder.
        Assert.Equal("Algebra first", File.ReadAllText(Revise("Users/Ada Lovelace/Subjects/Physics/Subject Notes.txt")))
    End Sub

    <Fact>
    Public Sub RenameOntoAnotherSubjectAsksAgainAndCancelKeepsBoth()
        AddSubject("Algebra first")
        Directory.CreateDirectory(Revise("Users/Ada Lovelace/Subjects/Physics"))
        File.WriteAllText(Revise("Users/Ada Lovelace/Subjects/Physics/Subject Notes.txt"), "Forces")
        Open("Ada Lovelace")
        Form.Group_Subjects_Library.SelectedItem = "Maths"
        ' Only one reply is queued: "Physics" names an existing subject, so a message follows and
        ' a second prompt gets an empty reply, which clicks Cancel.
        Answer("Physics")
        Form.cmdRename.PerformClick()
        Assert.Equal(2, Prompts)
        Assert.Equal(1, Messages)
        ' After the cancel, Maths keeps its own notes.
        Assert.Equal("Algebra first", File.ReadAllText(Revise("Users/Ada Lovelace/Subjects/Maths/Subject Notes.txt")))
    End Sub

    <Fact>
    Public Sub CopyKeepsTheOriginal()
        AddSubject("Algebra first")
        Open("Ada Lovelace")
        Form.Group_Subjects_Library.SelectedItem = "Maths"
        Answer("Physics")
        Form.cmdCopy.PerformClick()
        ' The items are sorted because the list's order is not part of the check.
        Assert.Equal(New Object() {"Maths", "Physics"}, Form.Group_Subjects_Library.Items.Cast(Of Object).OrderBy(Function(I) I).ToArray())
        Assert.Equal("Algebra first", File.ReadAllText(Revise("Users/Ada Lovelace/Subjects/Physics/Subject Notes.txt")))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSubjectButNoneWithNothingSelected()
        AddSubject("Algebra first")
        Open("Ada Lovelace")
        ' With nothing selected, delete leaves the subject folder in place.
        Form.Context_Subject_Delete.PerformClick()
        Assert.True(Directory.Exists(Revise("Users/Ada Lovelace/Subjects/Maths")))
        Form.Group_Subjects_Library.SelectedItem = "Maths"
        Form.Context_Subject_Delete.PerformClick()
        Assert.False(Directory.Exists(Revise("Users/Ada Lovelace/Subjects/Maths")))
        Assert.Equal("(There Are No Subjects)", Form.Group_Subjects_Library.Items(0))
    End Sub

    <Fact>
    Public Sub RefreshListsNewFolders()
        AddUser("Ada", "Lovelace")
        Open("Ada Lovelace")
        ' The folder is made after the list was filled, so only Refresh can show it.
        Directory.CreateDirectory(Revise("Users/Ada Lovelace/Subjects/Maths"))
        Form.Context_Subject_Refresh.PerformClick()
        Assert.Equal(New Object() {"Maths"}, Form.Group_Subjects_Library.Items.Cast(Of Object).ToArray())
    End Sub

    <Fact>
    Public Sub CaptionShowsTheNotesAndItsButtonsCloseAndOpen()
        AddSubject("Algebra first")
        Open("Ada Lovelace")
        Form.Group_Subjects_Library.SelectedItem = "Maths"
        ' Raise calls the list's protected OnClick, which has no Perform method.
        Raise(Form.Group_Subjects_Library, "Click")
        Assert.True(Form.Group_Subjects_Caption.Visible)
        Assert.Equal("Algebra first", Form.Group_Subjects_Caption_lblInformation.Text)
        Form.Group_Subjects_Caption_cmdClose.PerformClick()
        Assert.False(Form.Group_Subjects_Caption.Visible)
        Raise(Form.Group_Subjects_Library, "Click")
        Form.Group_Subjects_Caption_cmdOpen.PerformClick()
        WaitFor(Form.Group_Cards)
    End Sub

    <Fact>
    Public Sub CaptionStaysHiddenForNotesOfNone()
        ' Notes of "None" count as no notes, so the caption stays hidden.
        AddSubject("None")
        Open("Ada Lovelace")
        Form.Group_Subjects_Library.SelectedItem = "Maths"
        Raise(Form.Group_Subjects_Library, "Click")
        Assert.False(Form.Group_Subjects_Caption.Visible)
    End Sub
End Class
