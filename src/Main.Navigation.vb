' Drives the form's screen navigation: each screen is a group box that is either parked off to the
' right at X = 480 or shown at X = 0, and being at X = 0 is the only record of which screen is
' current. The Open methods call SyncGroups to mark the visible panel as ClosingGroup, then name
' the new panel in OpeningGroup, and the Graphics timer slides both 20 pixels per tick. The
' Loading timer runs a staged start-up that makes sure the data folders exist before handing over
' to the Users screen. The Watcher timer keeps the toolbar, menus and Create buttons in step with
' whichever panel sits at X = 0. User and subject create, rename, copy and delete work directly on
' per-user folders and small text files under the Users data folder.
Imports System.IO

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters: every panel is parked at 480 first, then only the loading panel is put at 0
    ''' directly with no slide, so SyncGroups later finds it as the panel to close when OpenUsers
    ''' runs.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '//Activate The Timers
        Graphics.Enabled = True
        '//Reset The Groups
        ResetGroups()
        '//Open The Loading Group
        Group_Loading.Location = New Point(0, 0)
        '//Activate The Timers
        Loading.Enabled = True
        Watcher.Enabled = True
    End Sub
    ''' <summary>
    ''' Runs one start-up stage per tick, with LoadStage as the step counter. On a first run the
    ''' path is 0 (20%), 1 fails to read Files.txt (40%), 2 creates the folders and file, 1 again
    ''' succeeds (70%), 3 (100%), and 4 opens Users: six ticks. When the data already exists, stage
    ''' 2 is skipped and start-up takes four ticks.
    ''' </summary>
    Private Sub Loading_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loading.Tick
        Select Case LoadStage
            Case 0
                Group_Loading_lblLoading.Text = "Preparing to Load Application"
                LoadStage = 1
                Group_Loading_Progress.Value = 20
            Case 1
                Group_Loading_lblLoading.Text = "Loading Application Data"
                Try
                    FileName = "C:\Veldetia\Revise\Installation\Files.txt"
                    ' The whole text of Files.txt goes into txtLoadZone; any read failure, chiefly
                    ' a missing file, routes to the creation stage instead of stopping start-up.
                    Dim reader As New IO.StreamReader(FileName)
                    txtLoadZone.Text = reader.ReadToEnd
                    reader.Close()
                    LoadStage = 3
                    Group_Loading_Progress.Value = 70
                Catch ex As Exception
                    LoadStage = 2
                    Group_Loading_Progress.Value = 40
                End Try
            Case 2
                Group_Loading_lblLoading.Text = "Creating Application Data"
                My.Computer.FileSystem.CreateDirectory("C:\Veldetia\Revise\Installation")
                My.Computer.FileSystem.CreateDirectory("C:\Veldetia\Revise\Settings")
                My.Computer.FileSystem.CreateDirectory("C:\Veldetia\Revise\Users")
                ' Appending today's date creates Files.txt so the retry in stage 1 succeeds; no
                ' progress value is set here, so the bar stays at 40 until that retry.
                My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Installation\Files.txt", DateTime.Today, True)
                LoadStage = 1
            Case 3
                Group_Loading_lblLoading.Text = "Loading Resources, Thanks"
                LoadStage = 4
                Group_Loading_Progress.Value = 100
            Case 4
                ' OpenUsers starts the slide from the loading panel to the user list; LoadStage
                ' goes back to 0 and the timer stops, so the sequence runs once per start.
                OpenUsers()
                LoadStage = 0
                Loading.Enabled = False
        End Select
    End Sub
#Region "Tick"
    ''' <summary>
    ''' Polls on every tick rather than reacting to events, so button and menu states follow the
    ''' panels as they move.
    ''' </summary>
    Private Sub Watcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Watcher.Tick
        CheckControlDisplays()
        CheckCreationEntry()
    End Sub
    ''' <summary>
    ''' Only acts while the creation panel is fully in view. Each Create button is enabled exactly
    ''' when its required boxes are non-empty: a user needs first name, last name and username,
    ''' while the subjects and cards forms need only a name. All three forms are checked each tick,
    ''' whichever one is in front.
    ''' </summary>
    Private Sub CheckCreationEntry()
        If Group_Creation.Location.X = 0 Then
            If Group_Creation_User_txtFirstName.Text = "" Or _
                Group_Creation_User_txtLastName.Text = "" Or _
                Group_Creation_User_txtUsername.Text = "" Then
                Group_Creation_User_cmdCreate.Enabled = False
            Else
                Group_Creation_User_cmdCreate.Enabled = True
            End If
            If Group_Creation_Subjects_txtName.Text = "" Then
                Group_Creation_Subjects_cmdCreate.Enabled = False
            Else
                Group_Creation_Subjects_cmdCreate.Enabled = True
            End If
            If Group_Creation_Cards_txtName.Text = "" Then
                Group_Creation_Cards_cmdCreate.Enabled = False
            Else
                Group_Creation_Cards_cmdCreate.Enabled = True
            End If
        End If
    End Sub
#End Region
#Region "Control Displays"
    ''' <summary>
    ''' Each If is independent and tested in the order Users, Loading, Subjects, Creation, Cards,
    ''' Card, so if two panels sit at 0 the later block decides. While a slide is in progress no
    ''' panel is at 0, so the states from the last settled panel stay until the new one arrives.
    ''' </summary>
    Private Sub CheckControlDisplays()
        '//Check The Location Of Group_Users If The Location Is 0 Enable Control
        If Group_Users.Location.X = 0 Then
            ' List screens allow new, open, copy, rename and delete but no editing commands;
            ' logout is off on the user list, whereas the subject and cards lists enable it.
            cmdNew.Enabled = True
            mnuNew.Enabled = True
            cmdOpen.Enabled = True
            mnuOpen.Enabled = True
            cmdSave.Enabled = False
            mnuSave.Enabled = False
            cmdRedo.Enabled = False
            mnuRedo.Enabled = False
            mnuUndo.Enabled = False
            cmdUndo.Enabled = False
            cmdCopy.Enabled = True
            mnuCopy.Enabled = True
            mnuCut.Enabled = False
            mnuPaste.Enabled = False
            cmdCut.Enabled = False
            cmdPaste.Enabled = False
            cmdRename.Enabled = True
            cmdDelete.Enabled = True
            cmdLogout.Enabled = False
            mnuLogout.Enabled = False
            mnuPreview.Enabled = False
            mnuEdit.Enabled = False
            mnuLargerImage.Enabled = False
        End If
        '//Check The Location Of Group_Loading If The Location Is 0 Disable Control
        If Group_Loading.Location.X = 0 Then
            ' The loading screen turns every command off.
            cmdNew.Enabled = False
            mnuNew.Enabled = False
            cmdOpen.Enabled = False
            mnuOpen.Enabled = False
            cmdSave.Enabled = False
            mnuSave.Enabled = False
            cmdRedo.Enabled = False
            mnuRedo.Enabled = False
            mnuUndo.Enabled = False
            cmdUndo.Enabled = False
            cmdCopy.Enabled = False
            mnuCopy.Enabled = False
            mnuCut.Enabled = False
            mnuPaste.Enabled = False
            cmdCut.Enabled = False
            cmdPaste.Enabled = False
            cmdRename.Enabled = False
            cmdDelete.Enabled = False
            cmdLogout.Enabled = False
            mnuLogout.Enabled = False
            mnuPreview.Enabled = False
            mnuEdit.Enabled = False
            mnuLargerImage.Enabled = False
        End If
        '//Check The Location Of Group_Subjects If The Location Is 0 Enable Control
        If Group_Subjects.Location.X = 0 Then
            cmdNew.Enabled = True
            mnuNew.Enabled = True
            cmdOpen.Enabled = True
            mnuOpen.Enabled = True
            cmdSave.Enabled = False
            mnuSave.Enabled = False
            cmdRedo.Enabled = False
            mnuRedo.Enabled = False
            mnuUndo.Enabled = False
            cmdUndo.Enabled = False
            cmdCopy.Enabled = True
            mnuCopy.Enabled = True
            mnuCut.Enabled = False
            mnuPaste.Enabled = False
            cmdCut.Enabled = False
            cmdPaste.Enabled = False
            cmdRename.Enabled = True
            cmdDelete.Enabled = True
            cmdLogout.Enabled = True
            mnuLogout.Enabled = True
            mnuPreview.Enabled = False
            mnuEdit.Enabled = False
            mnuLargerImage.Enabled = False
        End If
        '//Check The Location Of Group_Creation If The Location Is 0 Disable Control
        If Group_Creation.Location.X = 0 Then
            ' The creation panel also turns every command off, leaving only its own Create
            ' buttons, which CheckCreationEntry handles.
            cmdNew.Enabled = False
            mnuNew.Enabled = False
            cmdOpen.Enabled = False
            mnuOpen.Enabled = False
            cmdSave.Enabled = False
            mnuSave.Enabled = False
            cmdRedo.Enabled = False
            mnuRedo.Enabled = False
            mnuUndo.Enabled = False
            cmdUndo.Enabled = False
            cmdCopy.Enabled = False
            mnuCopy.Enabled = False
            mnuCut.Enabled = False
            mnuPaste.Enabled = False
            cmdCut.Enabled = False
            cmdPaste.Enabled = False
            cmdRename.Enabled = False
            cmdDelete.Enabled = False
            cmdLogout.Enabled = False
            mnuLogout.Enabled = False
            mnuPreview.Enabled = False
            mnuEdit.Enabled = False
            mnuLargerImage.Enabled = False
        End If
        '//Check The Location Of Group_Cards If The Location Is 0 Enable Control
        If Group_Cards.Location.X = 0 Then
            cmdNew.Enabled = True
            mnuNew.Enabled = True
            cmdOpen.Enabled = True
            mnuOpen.Enabled = True
            cmdSave.Enabled = False
            mnuSave.Enabled = False
            cmdRedo.Enabled = False
            mnuRedo.Enabled = False
            mnuUndo.Enabled = False
            cmdUndo.Enabled = False
            cmdCopy.Enabled = True
            mnuCopy.Enabled = True
            mnuCut.Enabled = False
            mnuPaste.Enabled = False
            cmdCut.Enabled = False
            cmdPaste.Enabled = False
            cmdRename.Enabled = True
            cmdDelete.Enabled = True
            cmdLogout.Enabled = True
            mnuLogout.Enabled = True
            mnuPreview.Enabled = False
            mnuEdit.Enabled = False
            mnuLargerImage.Enabled = False
        End If
        '//Check The Location Of Group_Card If The Location Is 0 Enable Control
        If Group_Card.Location.X = 0 Then
            ' The single-card view is the only panel that enables save, undo, redo, cut, paste and
            ' the preview, edit and larger-image menus, and it disables rename and delete.
            cmdNew.Enabled = True
            mnuNew.Enabled = True
            cmdOpen.Enabled = True
            mnuOpen.Enabled = True
            cmdSave.Enabled = True
            mnuSave.Enabled = True
            cmdRedo.Enabled = True
            mnuRedo.Enabled = True
            mnuUndo.Enabled = True
            cmdUndo.Enabled = True
            cmdCopy.Enabled = True
            mnuCopy.Enabled = True
            mnuCut.Enabled = True
            mnuPaste.Enabled = True
            cmdCut.Enabled = True
            cmdPaste.Enabled = True
            cmdRename.Enabled = False
            cmdDelete.Enabled = False
            cmdLogout.Enabled = True
            mnuLogout.Enabled = True
            mnuPreview.Enabled = True
            mnuEdit.Enabled = True
            mnuLargerImage.Enabled = True
        End If
    End Sub
#End Region
#Region "Navigation Functions"
#Region "Syncronisation"
    ''' <summary>
    ''' Must run before OpeningGroup is changed. It picks the panel now at X = 0 as ClosingGroup,
    ''' testing in the order shown, so the panel about to open (still at 480) is never chosen. If
    ''' nothing is at 0, for example mid-slide, it sets "None" and no panel slides out.
    ''' </summary>
    Private Sub SyncGroups()
        '//This Will Adjust Some Settings For When The Group Changes
        If Group_Users.Location.X = 0 Then
            ClosingGroup = "Users"
        Else
            If Group_Loading.Location.X = 0 Then
                ClosingGroup = "Loading"
            Else
                If Group_Subjects.Location.X = 0 Then
                    ClosingGroup = "Subjects"
                Else
                    If Group_Cards.Location.X = 0 Then
                        ClosingGroup = "Cards"
                    Else
                        If Group_Card.Location.X = 0 Then
                            ClosingGroup = "Card"
                        Else
                            If Group_Creation.Location.X = 0 Then
                                ClosingGroup = "Creation"
                                ' Leaving the creation panel is the one case with extra work:
                                ' ResetCreation runs as that panel starts to close.
                                ResetCreation()
                            Else
                                ClosingGroup = "None"
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Captions are refreshed on every navigation, after the closing panel has been decided.
        UserCaption()
        SubjectCaption()
        CardCaption()
    End Sub
    ''' <summary>
    ''' Both moves happen in the same tick, so the panels slide in step. For example, going from
    ''' Users to Subjects, one tick puts Subjects at 460 and Users at 20, and after 24 ticks they
    ''' are at 0 and 480.
    ''' </summary>
    Private Sub Graphics_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Graphics.Tick
        OpenGroup()
        CloseGroup()
    End Sub
#End Region
#Region "Transitions"
    ''' <summary>
    ''' Moves the named panel 20 pixels left per call until X is exactly 0. The stop test is an
    ''' equality, so panels must only ever sit at multiples of 20 between 0 and 480, as ResetGroups
    ''' and CloseGroup keep them.
    ''' </summary>
    Private Sub OpenGroup()
        Select Case OpeningGroup
            Case "Loading"
                If Group_Loading.Location.X = 0 Then
                    'DO Nothing
                Else
                    Group_Loading.Location = New Point(Group_Loading.Location.X - 20, Group_Loading.Location.Y)
                End If
            Case "Users"
                If Group_Users.Location.X = 0 Then
                    'DO Nothing
                Else
                    Group_Users.Location = New Point(Group_Users.Location.X - 20, Group_Users.Location.Y)
                End If
            Case "Subjects"
                If Group_Subjects.Location.X = 0 Then
                    'DO Nothing
                Else
                    Group_Subjects.Location = New Point(Group_Subjects.Location.X - 20, Group_Subjects.Location.Y)
                End If
            Case "Cards"
                If Group_Cards.Location.X = 0 Then
                    'DO Nothing
                Else
                    Group_Cards.Location = New Point(Group_Cards.Location.X - 20, Group_Cards.Location.Y)
                End If
            Case "Card"
                If Group_Card.Location.X = 0 Then
                    'DO Nothing
                Else
                    Group_Card.Location = New Point(Group_Card.Location.X - 20, Group_Card.Location.Y)
                End If
            Case "Creation"
                If Group_Creation.Location.X = 0 Then
                    'DO Nothing
                Else
                    Group_Creation.Location = New Point(Group_Creation.Location.X - 20, Group_Creation.Location.Y)
                End If
            Case "None"
                '//Do Nothing
        End Select
    End Sub
    ''' <summary>
    ''' Mirror of OpenGroup: moves the closing panel 20 pixels right until X equals 480, its parked
    ''' position, where it stays hidden until it is opened again.
    ''' </summary>
    Private Sub CloseGroup()
        Select Case ClosingGroup
            Case "Loading"
                If Group_Loading.Location.X = 480 Then
                    'DO Nothing
                Else
                    Group_Loading.Location = New Point(Group_Loading.Location.X + 20, Group_Loading.Location.Y)
                End If
            Case "Users"
                If Group_Users.Location.X = 480 Then
                    'DO Nothing
                Else
                    Group_Users.Location = New Point(Group_Users.Location.X + 20, Group_Users.Location.Y)
                End If
            Case "Subjects"
                If Group_Subjects.Location.X = 480 Then
                    'DO Nothing
                Else
                    Group_Subjects.Location = New Point(Group_Subjects.Location.X + 20, Group_Subjects.Location.Y)
                End If
            Case "Cards"
                If Group_Cards.Location.X = 480 Then
                    'DO Nothing
                Else
                    Group_Cards.Location = New Point(Group_Cards.Location.X + 20, Group_Cards.Location.Y)
                End If
            Case "Card"
                If Group_Card.Location.X = 480 Then
                    'DO Nothing
                Else
                    Group_Card.Location = New Point(Group_Card.Location.X + 20, Group_Card.Location.Y)
                End If
            Case "Creation"
                If Group_Creation.Location.X = 480 Then
                    'DO Nothing
                Else
                    Group_Creation.Location = New Point(Group_Creation.Location.X + 20, Group_Creation.Location.Y)
                End If
            Case "None"
                '//Do Nothing
        End Select
    End Sub
    ''' <summary>
    ''' Parks every panel at 480, the start position that both slide methods count from and back to.
    ''' </summary>
    Private Sub ResetGroups()
        Group_Loading.Location = New Point(480, 0)
        Group_Users.Location = New Point(480, 0)
        Group_Subjects.Location = New Point(480, 0)
        Group_Cards.Location = New Point(480, 0)
        Group_Card.Location = New Point(480, 0)
        Group_Creation.Location = New Point(480, 0)
    End Sub
#End Region
#Region "Opening"
#Region "Loading Refresh"
    ''' <summary>
    ''' Like every Open method, it does nothing if its panel is already shown, which keeps
    ''' SyncGroups from marking the same panel as both opening and closing.
    ''' </summary>
    Private Sub OpenLoading()
        If Group_Loading.Location.X = 0 Then
            Exit Sub
        Else
            Call SyncGroups()
            OpeningGroup = "Loading"
        End If
    End Sub
#End Region
#Region "User Refresh"
    ''' <summary>
    ''' The user list is reloaded even when the panel is already visible; only the slide and the
    ''' clearing of CurrentUser are skipped in that case.
    ''' </summary>
    Private Sub OpenUsers()
        Call RefreshUsers()
        If Group_Users.Location.X = 0 Then
            Exit Sub
        Else
            Call SyncGroups()
            CurrentUser = ""
            OpeningGroup = "Users"
        End If
    End Sub
#End Region
#Region "Subject Refresh"
    ''' <summary>
    ''' Clears CurrentSubject but keeps CurrentUser, so callers must set CurrentUser first, as
    ''' AccessUser and CreateUser do.
    ''' </summary>
    Private Sub OpenSubjects()
        Call RefreshSubjects()
        If Group_Subjects.Location.X = 0 Then
            Exit Sub
        Else
            Call SyncGroups()
            CurrentSubject = ""
            OpeningGroup = "Subjects"
        End If
    End Sub
#End Region
#Region "Card Refresh"
    ''' <summary>
    ''' Clears CurrentCard but keeps CurrentUser and CurrentSubject; CreateSubject sets
    ''' CurrentSubject before it calls this.
    ''' </summary>
    Private Sub OpenCards()
        Call RefreshCards()
        If Group_Cards.Location.X = 0 Then
            Exit Sub
        Else
            Call SyncGroups()
            CurrentCard = ""
            OpeningGroup = "Cards"
        End If
    End Sub
    ''' <summary>
    ''' Unlike OpenCards, this leaves CurrentCard as set and loads the card before the slide starts.
    ''' </summary>
    Private Sub OpenCard()
        '// Load The Card Library
        Call RefreshCards()
        '//Load The Selected Card
        Call LoadCard()
        If Group_Card.Location.X = 0 Then
            Exit Sub
        Else
            Call SyncGroups()
            OpeningGroup = "Card"
            ' The view and the edit button are raised within the panel each time it opens from
            ' another screen.
            Group_Card_View.BringToFront()
            Group_Card_cmdEdit.BringToFront()
        End If
    End Sub
#End Region
#Region "Creation Refresh"
    ''' <summary>
    ''' No refresh happens here: the caller decides which sub-form shows by setting CurrentCreation
    ''' and bringing that sub-form to the front.
    ''' </summary>
    Private Sub OpenCreation()
        If Group_Creation.Location.X = 0 Then
            Exit Sub
        Else
            Call SyncGroups()
            OpeningGroup = "Creation"
        End If
    End Sub
#End Region
#End Region
#End Region
#Region "Creation Functions"
#Region "Creation"
#Region "User Creation"
    ''' <summary>
    ''' CurrentCreation 1 marks the user form; the panel is opened first, then the user sub-form is
    ''' raised within it and the first-name box gets focus.
    ''' </summary>
    Private Sub LoadUserCreation()
        CurrentCreation = 1
        Call OpenCreation()
        Group_Creation_User.BringToFront()
        Group_Creation_User_txtFirstName.Focus()
    End Sub
    ''' <summary>
    ''' A user's folder is named by first and last name joined by a space, so first "Sam" and last
    ''' "Park" give a folder "Sam Park" under Users. It holds Info, with four one-line text files,
    ''' and an empty Subjects folder. An existing folder of that name is rejected before anything is
    ''' written; the username is stored but plays no part in the folder name.
    ''' </summary>
    Private Sub CreateUser()
        Try
            ' Forward slashes here and backslashes below name the same folder on Windows.
            If My.Computer.FileSystem.DirectoryExists("C:/Veldetia/Revise/Users/" & Group_Creation_User_txtFirstName.Text & " " & Group_Creation_User_txtLastName.Text) Then
                MsgBox("That Name Is Not Valid")
                Exit Sub
            End If
            '//Create The Root
            My.Computer.FileSystem.CreateDirectory("C:\Veldetia\Revise\Users\" & Group_Creation_User_txtFirstName.Text & " " & Group_Creation_User_txtLastName.Text)
            '//Create The Info Folder
            My.Computer.FileSystem.CreateDirectory("C:\Veldetia\Revise\Users\" & Group_Creation_User_txtFirstName.Text & " " & Group_Creation_User_txtLastName.Text & "\Info\")
            '//Create The Subjects Folder
            My.Computer.FileSystem.CreateDirectory("C:\Veldetia\Revise\Users\" & Group_Creation_User_txtFirstName.Text & " " & Group_Creation_User_txtLastName.Text & "\Subjects\")
            '//Create The User Files
            My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & Group_Creation_User_txtFirstName.Text & " " & Group_Creation_User_txtLastName.Text & "\Info\FirstName.txt", Group_Creation_User_txtFirstName.Text, True)
            My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & Group_Creation_User_txtFirstName.Text & " " & Group_Creation_User_txtLastName.Text & "\Info\LastName.txt", Group_Creation_User_txtLastName.Text, True)
            My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & Group_Creation_User_txtFirstName.Text & " " & Group_Creation_User_txtLastName.Text & "\Info\UserName.txt", Group_Creation_User_txtUsername.Text, True)
            ' The creation date is stored as the text form of today's date, and the new user
            ' becomes current so the subject screen opens for them.
            My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & Group_Creation_User_txtFirstName.Text & " " & Group_Creation_User_txtLastName.Text & "\Info\Creation.txt", DateTime.Today, True)
            '//Set The Current User
            CurrentUser = Group_Creation_User_txtFirstName.Text & " " & Group_Creation_User_txtLastName.Text
            '//Open Subjects
            OpenSubjects()
        Catch ex As Exception
            ' On any failure the user is told and the Creation panel stays open.
            MsgBox("Please Try Again")
            Exit Sub
        End Try
    End Sub
#End Region
#Region "User Deletion"
    ''' <summary>
    ''' Deletes the selected user's whole folder recursively, subjects included. The placeholder
    ''' entry and an empty selection are ignored; a failed delete is swallowed and the list is then
    ''' not refreshed.
    ''' </summary>
    Private Sub DeleteUser()
        Try
            If Group_Users_Library.Text = "(There Are No Users)" Or Group_Users_Library.Text = "" Then
                Exit Sub
            End If
            IO.Directory.Delete("C:\Veldetia\Revise\Users\" & Group_Users_Library.Text, True)
            Call RefreshUsers()
            Exit Sub
        Catch ex As Exception
            '//Error The User Does Not Exist / Cannot Be Deleted At The Moment
            Exit Sub
        End Try
    End Sub
#End Region
#Region "User Refresh"
    ''' <summary>
    ''' Lists the name of each folder under Users, which is the user's first and last name. An empty
    ''' folder yields the single placeholder "(There Are No Users)", which the other user methods
    ''' test for.
    ''' </summary>
    Private Sub RefreshUsers()
        Try
            Group_Users_Caption.Visible = False
            ' If the Users folder cannot be read, this throws before Clear runs, so the previous
            ' list stays while the caption is still hidden.
            Dim UserDirectories() As String = Directory.GetDirectories("C:/Veldetia/Revise/Users")
            Group_Users_Library.Items.Clear()
            For Each UserDirectory As String In UserDirectories
                Dim di As New DirectoryInfo(UserDirectory)
                Group_Users_Library.Items.Add(di.Name)
            Next
            If Group_Users_Library.Items.Count = 0 Then
                Group_Users_Library.Items.Add("(There Are No Users)")
            End If
            Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
#End Region
#Region "User Access"
    ''' <summary>
    ''' Choosing the placeholder or nothing leads to user creation instead of an error; otherwise
    ''' the selected folder name becomes CurrentUser.
    ''' </summary>
    Private Sub AccessUser()
        If Group_Users_Library.Text = "(There Are No Users)" Or Group_Users_Library.Text = "" Then
            Call LoadUserCreation()
        Else
            CurrentUser = Group_Users_Library.Text
            Call OpenSubjects()
        End If
    End Sub
#End Region
#Region "User Manipulation"
#Region "User Name Change"
    ''' <summary>
    ''' Renames by rewriting the Info files in the old folder, copying the folder to the new "first
    ''' last" name and deleting the old one. UserName.txt is carried over unchanged and Creation.txt
    ''' is reset to today. An empty answer, which InputBox also returns on Cancel, stops the rename
    ''' at either prompt.
    ''' </summary>
    Private Sub RenameUser()
        Try
            If Group_Users_Library.Text = "(There Are No Users)" Or Group_Users_Library.Text = "" Then
                Exit Sub
            End If
            Dim NewFirstName As String = InputBox("Please Enter The First Name: " & Group_Users_Library.Text, "Rename First Name To")
            If NewFirstName = "" Then
                Exit Sub
            End If
            Dim NewLastName As String = InputBox("Please Enter The Last Name: " & Group_Users_Library.Text, "Rename Last Name To")
            If NewLastName = "" Then
                Exit Sub
            End If
            ' Each file is deleted before the append-mode write so it ends up holding only the new
            ' value.
            My.Computer.FileSystem.DeleteFile("C:\Veldetia\Revise\Users\" & Group_Users_Library.Text & "/Info/Creation.txt")
            My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & Group_Users_Library.Text & "/Info/Creation.txt", DateTime.Today, True)
            My.Computer.FileSystem.DeleteFile("C:\Veldetia\Revise\Users\" & Group_Users_Library.Text & "/Info/FirstName.txt")
            My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & Group_Users_Library.Text & "/Info/FirstName.txt", NewFirstName, True)
            My.Computer.FileSystem.DeleteFile("C:\Veldetia\Revise\Users\" & Group_Users_Library.Text & "/Info/LastName.txt")
            My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & Group_Users_Library.Text & "/Info/LastName.txt", NewLastName, True)
            ' The copy comes before the delete, so the old folder is removed only after the copy
            ' has succeeded.
            My.Computer.FileSystem.CopyDirectory("C:/Veldetia/Revise/Users/" & Group_Users_Library.Text, "C:/Veldetia/Revise/Users/" & NewFirstName & " " & NewLastName)
            Directory.Delete("C:/Veldetia/Revise/Users/" & Group_Users_Library.Text, True)
            Call RefreshUsers()
        Catch ex As Exception
            ' On any failure the prompts start again through a recursive call; cancelling a prompt
            ' is the way out of this loop.
            MsgBox("Please Try Again")
            RenameUser()
        End Try
    End Sub
#End Region
#Region "User Copy"
    ''' <summary>
    ''' Duplicates the selected user's whole folder, subjects included, under a new "first last"
    ''' folder name; UserName.txt in the copy keeps the source's value.
    ''' </summary>
    Private Sub CopyUser()
        Try
            If Group_Users_Library.Text = "(There Are No Users)" Or Group_Users_Library.Text = "" Then
                Exit Sub
            End If
            Dim NewFirstName As String = InputBox("Please Enter The First Name: " & Group_Users_Library.Text, "Copy First Name To")
            If NewFirstName = "" Then
                Exit Sub
            End If
            Dim NewLastName As String = InputBox("Please Enter The Last Name: " & Group_Users_Library.Text, "Copy Last Name To")
            If NewLastName = "" Then
                Exit Sub
            End If
            ' The copy gets its own names and today's date; the original stays as it is.
            My.Computer.FileSystem.CopyDirectory("C:/Veldetia/Revise/Users/" & Group_Users_Library.Text, "C:/Veldetia/Revise/Users/" & NewFirstName & " " & NewLastName)
            ' Append is False here, so each copied file is replaced outright rather than deleted
            ' first as in RenameUser.
            My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & NewFirstName & " " & NewLastName & "/Info/Creation.txt", DateTime.Today, False)
            My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & NewFirstName & " " & NewLastName & "/Info/FirstName.txt", NewFirstName, False)
            My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & NewFirstName & " " & NewLastName & "/Info/LastName.txt", NewLastName, False)
            Call RefreshUsers()
        Catch ex As Exception
            ' As in RenameUser, a failure reopens the prompts by recursion, and an empty or
            ' cancelled answer ends it.
            MsgBox("Please Try Again")
            CopyUser()
        End Try
    End Sub
#End Region
#End Region
#End Region
#Region "Subject Creation"
    ''' <summary>
    ''' Same pattern as LoadUserCreation, using CurrentCreation 2 and the subject sub-form.
    ''' </summary>
    Private Sub LoadSubjectCreation()
        CurrentCreation = 2
        Call OpenCreation()
        Group_Creation_Subjects.BringToFront()
        Group_Creation_Subjects_txtName.Focus()
    End Sub
    ''' <summary>
    ''' Subjects are folders under the current user's Subjects folder, each holding a notes file
    ''' with the text from the notes box, which may be empty. CurrentSubject is set only after both
    ''' writes succeed, and then the cards screen opens for it.
    ''' </summary>
    Private Sub CreateSubject()
        Try
            '//Create The Directory
            My.Computer.FileSystem.CreateDirectory("C:\Veldetia\Revise\Users\" & CurrentUser & "/Subjects/" & Group_Creation_Subjects_txtName.Text)
            '//Write The Subject Notes
            My.Computer.FileSystem.WriteAllText("C:\Veldetia\Revise\Users\" & CurrentUser & "/Subjects/" & Group_Creation_Subjects_txtName.Text & "/Subject Notes.txt", Group_Creation_Subjects_txtNotes.Text, True)
            '//Open That Subject
            CurrentSubject = Group_Creation_Subjects_txtName.Text
            OpenCards()
        Catch ex As Exception
            ' On failure the user is told, the Creation panel stays open and CurrentSubject is left
            ' unchanged.
            MsgBox("That Name Is Not Valid")
            Exit Sub
        End Try
    End Sub
#End Region
#End Region
#Region "Deletion Functions"
#Region "Subject Deletion"
    ''' <summary>
    ''' Removes the selected subject's folder under CurrentUser recursively, with everything in it,
    ''' then reloads the subject list; the placeholder and an empty selection are ignored.
    ''' </summary>
    Private Sub DeleteSubject()
        If Group_Subjects_Library.Text = "(There Are No Subjects)" Or Group_Subjects_Library.Text = "" Then Exit Sub
        '//Delete The Directory
        IO.Directory.Delete("C:\Veldetia\Revise\Users\" & CurrentUser & "/Subjects/" & Group_Subjects_Library.Text, True)
        Call RefreshSubjects()
    End Sub
#End Region
#End Region
End Class
