''' <summary>
''' Drives the users screen: creating a profile, opening a user, the placeholder entry leading to
''' user creation, renaming and copying a profile, deleting, refreshing, and the caption showing the
''' creation date. Profiles are written with AddUser or through the creation form, and the checks
''' read the Info text files under each user folder. Rename and copy ask for a first name and then a
''' last name, so two replies are queued before the click.
''' </summary>
Public Class UserTests
    Inherits FormTest

    <Fact>
    Public Sub CreateStaysOffUntilEveryNameIsGivenThenMakesTheProfile()
        Start()
        Form.cmdNew.PerformClick()
        WaitFor(Form.Group_Creation)
        Form.Group_Creation_User_txtFirstName.Text = "Ada"
        Form.Group_Creation_User_txtLastName.Text = "Lovelace"
        WaitFor(Form.Group_Creation)
        ' Create stays disabled while the user name is still empty, even with both names given.
        Assert.False(Form.Group_Creation_User_cmdCreate.Enabled)
        Form.Group_Creation_User_txtUsername.Text = "ada"
        WaitFor(Form.Group_Creation)
        Form.Group_Creation_User_cmdCreate.PerformClick()
        WaitFor(Form.Group_Subjects)
        Assert.Equal("Lovelace", File.ReadAllText(Revise("Users/Ada Lovelace/Info/LastName.txt")))
        Assert.Equal("ada", File.ReadAllText(Revise("Users/Ada Lovelace/Info/UserName.txt")))
        ' The creation file gets today's date in the machine's short date format.
        Assert.Equal(CStr(DateTime.Today), File.ReadAllText(Revise("Users/Ada Lovelace/Info/Creation.txt")))
        Assert.Equal("(There Are No Subjects)", Form.Group_Subjects_Library.Items(0))
        ' The creation boxes are cleared once the profile is made.
        Assert.Equal("", Form.Group_Creation_User_txtFirstName.Text)
    End Sub

    <Fact>
    Public Sub OpenShowsTheUsersSubjects()
        AddUser("Ada", "Lovelace")
        Directory.CreateDirectory(Revise("Users/Ada Lovelace/Subjects/Maths"))
        Open("Ada Lovelace")
        Assert.Equal(New Object() {"Maths"}, Form.Group_Subjects_Library.Items.Cast(Of Object).ToArray())
        ' Logout becomes enabled once a user is open.
        Assert.True(Form.cmdLogout.Enabled)
    End Sub

    <Fact>
    Public Sub OpenWithNoUserGoesToUserCreation()
        Start()
        ' With no users, index 0 is the placeholder entry.
        Form.Group_Users_Library.SelectedIndex = 0
        Form.cmdOpen.PerformClick()
        WaitFor(Form.Group_Creation)
        ' Child index 0 means the user creation panel is in front.
        Assert.Equal(0, Form.Group_Creation.Controls.GetChildIndex(Form.Group_Creation_User))
    End Sub

    <Fact>
    Public Sub RenameMovesTheProfileAndRewritesItsNames()
        AddUser("Ada", "Lovelace")
        Start()
        Form.Group_Users_Library.SelectedItem = "Ada Lovelace"
        ' The first reply answers the first-name prompt and the second answers the last-name
        ' prompt.
        Answer("Grace", "Hopper")
        Form.Context_User_Edit.PerformClick()
        Assert.Equal(New Object() {"Grace Hopper"}, Form.Group_Users_Library.Items.Cast(Of Object).ToArray())
        Assert.False(Directory.Exists(Revise("Users/Ada Lovelace")))
        Assert.Equal("Grace", File.ReadAllText(Revise("Users/Grace Hopper/Info/FirstName.txt")))
    End Sub

    <Fact>
    Public Sub CopyKeepsTheOriginalAndNamesTheCopy()
        AddUser("Ada", "Lovelace")
        Start()
        Form.Group_Users_Library.SelectedItem = "Ada Lovelace"
        Answer("Grace", "Hopper")
        Form.cmdCopy.PerformClick()
        Assert.Equal(New Object() {"Ada Lovelace", "Grace Hopper"}, Form.Group_Users_Library.Items.Cast(Of Object).OrderBy(Function(I) I).ToArray())
        Assert.Equal("Ada", File.ReadAllText(Revise("Users/Ada Lovelace/Info/FirstName.txt")))
        Assert.Equal("Hopper", File.ReadAllText(Revise("Users/Grace Hopper/Info/LastName.txt")))
        ' The copy's creation date is today, not the original's creation text.
        Assert.Equal(CStr(DateTime.Today), File.ReadAllText(Revise("Users/Grace Hopper/Info/Creation.txt")))
    End Sub

    <Fact>
    Public Sub CopyOfThePlaceholderOrWithNoNameDoesNothing()
        Start()
        Form.Group_Users_Library.SelectedIndex = 0
        Form.cmdCopy.PerformClick()
        ' Copying the placeholder never opens a prompt.
        Assert.Equal(0, Prompts)
        AddUser("Ada", "Lovelace")
        Form.Context_User_Refresh.PerformClick()
        Form.Group_Users_Library.SelectedItem = "Ada Lovelace"
        ' No reply is queued, so the prompt is cancelled and no second folder is made.
        Form.cmdCopy.PerformClick()
        Assert.Equal(1, Prompts)
        Assert.Equal(1, Directory.GetDirectories(Revise("Users")).Length)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheProfileButNoneWithNothingSelected()
        AddUser("Ada", "Lovelace")
        Start()
        Form.cmdDelete.PerformClick()
        Assert.True(Directory.Exists(Revise("Users/Ada Lovelace")))
        Form.Group_Users_Library.SelectedItem = "Ada Lovelace"
        Form.cmdDelete.PerformClick()
        Assert.False(Directory.Exists(Revise("Users/Ada Lovelace")))
        Assert.Equal("(There Are No Users)", Form.Group_Users_Library.Items(0))
    End Sub

    <Fact>
    Public Sub RefreshListsNewFolders()
        Start()
        AddUser("Ada", "Lovelace")
        Form.Context_User_Refresh.PerformClick()
        Assert.Equal(New Object() {"Ada Lovelace"}, Form.Group_Users_Library.Items.Cast(Of Object).ToArray())
    End Sub

    <Fact>
    Public Sub CaptionShowsTheCreationDateAndCloses()
        AddUser("Ada", "Lovelace")
        Start()
        Form.Group_Users_Library.SelectedItem = "Ada Lovelace"
        Raise(Form.Group_Users_Library, "Click")
        Assert.True(Form.Group_Users_Caption.Visible)
        ' The caption puts a fixed sentence in front of the text from Creation.txt.
        Assert.Equal("This account was created on the 01/02/2026", Form.Group_Users_Caption_lblInformation.Text)
        Form.Group_Users_Caption_cmdClose.PerformClick()
        Assert.False(Form.Group_Users_Caption.Visible)
    End Sub
End Class
