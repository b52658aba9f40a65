''' <summary>
''' Checks screen navigation: Close steps back one screen at a time, Close on a creation screen
''' returns to the screen that opened it and clears the typed name, logout returns to the users
''' screen, and Exit disposes the form.
''' </summary>
Public Class NavigationTests
    Inherits FormTest

    <Fact>
    Public Sub CloseGoesBackOneScreenAtATime()
        AddCard("Quiz", "Card Info")
        Open("Ada Lovelace", "Maths", "Quiz")
        Form.cmdClose.PerformClick()
        WaitFor(Form.Group_Cards)
        Form.cmdClose.PerformClick()
        WaitFor(Form.Group_Subjects)
        Form.cmdClose.PerformClick()
        WaitFor(Form.Group_Users)
        ' Logout is disabled again once back on the users screen.
        Assert.False(Form.cmdLogout.Enabled)
    End Sub

    <Fact>
    Public Sub CloseOnCreationReturnsToTheScreenThatOpenedIt()
        AddSubject("Notes")
        Open("Ada Lovelace", "Maths")
        Form.mnuNewCard.PerformClick()
        WaitFor(Form.Group_Creation)
        Form.Group_Creation_Cards_txtName.Text = "Quiz"
        Form.cmdClose.PerformClick()
        WaitFor(Form.Group_Cards)
        Assert.Equal("", Form.Group_Creation_Cards_txtName.Text)
    End Sub

    <Fact>
    Public Sub LogoutReturnsToUsers()
        AddCard("Quiz", "Card Info")
        Open("Ada Lovelace", "Maths", "Quiz")
        Form.mnuLogout.PerformClick()
        WaitFor(Form.Group_Users)
        ' After logout, the card panel has slid back out to X 480.
        Assert.Equal(480, Form.Group_Card.Location.X)
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Start()
        Form.mnuExit.PerformClick()
        Assert.True(Form.IsDisposed)
    End Sub
End Class
