''' <summary>
''' Starts the form twice: the first run writes Installation/Files.txt with today's date and creates
''' the Settings and Users folders, and the second run reads that file back rather than rewriting
''' it.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub FirstRunCreatesTheDataFoldersAndSecondRunReadsThem()
        Start()
        Assert.Equal(CStr(DateTime.Today), File.ReadAllText(Revise("Installation/Files.txt")))
        Assert.True(Directory.Exists(Revise("Settings")))
        Assert.True(Directory.Exists(Revise("Users")))
        ' Once loading ends, its panel has slid out to X 480 and the progress bar has reached 100.
        Assert.Equal(480, Form.Group_Loading.Location.X)
        Assert.Equal(100, Form.Group_Loading_Progress.Value)
        Assert.Equal(New Object() {"(There Are No Users)"}, Form.Group_Users_Library.Items.Cast(Of Object).ToArray())
        Assert.False(Form.cmdLogout.Enabled)
        Form.Dispose()

        ' The file's text is replaced before the second start, so the checks below show it is read
        ' and shown, not rewritten.
        File.WriteAllText(Revise("Installation/Files.txt"), "01/01/2026")
        Start()
        Assert.Equal("01/01/2026", File.ReadAllText(Revise("Installation/Files.txt")))
        Assert.Equal("01/01/2026", Form.txtLoadZone.Text)
    End Sub
End Class
