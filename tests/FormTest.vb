Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives the real Main form. Each test works in a fresh working folder, so the program's
''' C:\Veldetia\Revise data lands in ./C:/Veldetia/Revise there (the tests run with MONO_IOMAP=all).
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "SelneRio-" & Guid.NewGuid().ToString("N"))
    Protected Form As Main
    Private ReadOnly Answerer As New Windows.Forms.Timer With {.Interval = 50}
    Private ReadOnly Replies As New Queue(Of String)
    ''' <summary>How many InputBox prompts and message boxes the program showed.</summary>
    Protected Prompts, Messages As Integer

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        Directory.SetCurrentDirectory(Folder)
        AddHandler Answerer.Tick, AddressOf AnswerDialogs
        Answerer.Start()
    End Sub

    ''' <summary>The real path of a file or folder under C:\Veldetia\Revise.</summary>
    Protected Function Revise(ByVal Part As String) As String
        Return Path.Combine(Folder, "C:/Veldetia/Revise/" & Part)
    End Function

    ''' <summary>Writes a user's folder the way CreateUser does.</summary>
    Protected Sub AddUser(ByVal First As String, ByVal Last As String)
        Dim User As String = Revise("Users/" & First & " " & Last)
        Directory.CreateDirectory(User & "/Subjects")
        Directory.CreateDirectory(User & "/Info")
        File.WriteAllText(User & "/Info/FirstName.txt", First)
        File.WriteAllText(User & "/Info/LastName.txt", Last)
        File.WriteAllText(User & "/Info/UserName.txt", First.ToLower())
        File.WriteAllText(User & "/Info/Creation.txt", "01/02/2026")
    End Sub

    ''' <summary>Writes Ada Lovelace's subject Maths, with its notes, the way CreateSubject does.</summary>
    Protected Function AddSubject(ByVal Notes As String) As String
        AddUser("Ada", "Lovelace")
        Dim Subject As String = Revise("Users/Ada Lovelace/Subjects/Maths")
        Directory.CreateDirectory(Subject)
        File.WriteAllText(Subject & "/Subject Notes.txt", Notes)
        Return Subject
    End Function

    ''' <summary>Writes a card of Maths the way CreateCard does, with the information given.</summary>
    Protected Function AddCard(ByVal Name As String, ByVal Info As String) As String
        Dim Card As String = AddSubject("Notes") & "/" & Name
        Directory.CreateDirectory(Card)
        File.WriteAllText(Card & "/Title.txt", Name)
        File.WriteAllText(Card & "/Info.txt", Info)
        File.WriteAllText(Card & "/Content.txt", "Card Content")
        File.WriteAllText(Card & "/Image.txt", "")
        File.WriteAllText(Card & "/Accessed.txt", "01/02/2026")
        File.WriteAllText(Card & "/Style.txt", "ImageLayout.Zoom")
        Return Card
    End Function

    ''' <summary>Shows a new Main, its loading timer sped up, and waits for the Users screen.</summary>
    Protected Sub Start()
        Form = New Main()
        Form.Loading.Interval = 10
        Form.Show()
        WaitFor(Form.Group_Users)
    End Sub

    ''' <summary>Starts, then opens the user, subject and card given, as a user would.</summary>
    Protected Sub Open(ByVal ParamArray Names() As String)
        Start()
        Dim Lists() As ListBox = {Form.Group_Users_Library, Form.Group_Subjects_Library, Form.Group_Cards_Library}
        Dim Panels() As Control = {Form.Group_Subjects, Form.Group_Cards, Form.Group_Card}
        For i As Integer = 0 To Names.Length - 1
            Lists(i).SelectedItem = Names(i)
            Raise(Lists(i), "DoubleClick")
            WaitFor(Panels(i))
        Next
    End Sub

    ''' <summary>Waits until the panel has slid in and the toolbar has followed it.</summary>
    Protected Sub WaitFor(ByVal Panel As Control)
        Pump(Function() Panel.Location.X = 0)
        Dim Settled As Date = Date.Now.AddMilliseconds(60)
        Pump(Function() Date.Now > Settled)
    End Sub

    Protected Shared Sub Pump(ByVal Condition As Func(Of Boolean))
        Dim Limit As Date = Date.Now.AddSeconds(20)
        Do Until Condition()
            If Date.Now > Limit Then Throw New TimeoutException()
            Application.DoEvents()
            Thread.Sleep(2)
        Loop
    End Sub

    ''' <summary>Raises an event that has no Perform method, such as a list's DoubleClick.</summary>
    Protected Shared Sub Raise(ByVal Target As Control, ByVal EventName As String)
        GetType(Control).GetMethod("On" & EventName, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Answers the program's InputBox prompts with these replies in turn (an empty reply, as Cancel
    ''' gives, once they run out). Message boxes are closed.
    ''' </summary>
    Protected Sub Answer(ByVal ParamArray Texts() As String)
        For Each Text As String In Texts
            Replies.Enqueue(Text)
        Next
    End Sub

    ''' <summary>
    ''' Answers the newest dialog. Its button is clicked after the tick, so that a later tick can close a
    ''' message box that the click raises.
    ''' </summary>
    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(F) F.GetType().Assembly IsNot GetType(Main).Assembly)
        If Dialog Is Nothing Then Return
        ' An InputBox has a text box; the open file dialog has the file name in its second combo box
        ' (the first is the file type).
        Dim Box As Control = Dialog.Controls.OfType(Of TextBox).Cast(Of Control).Concat(Dialog.Controls.OfType(Of ComboBox).Skip(1)).FirstOrDefault()
        If Box Is Nothing Then
            Messages += 1
            Dialog.Close()
        Else
            Prompts += 1
            Box.Text = If(Replies.Count > 0, Replies.Dequeue(), "")
            Dim Accept As String = If(Box.Text = "", "Cancel", If(TypeOf Box Is TextBox, "OK", "Open"))
            Dialog.BeginInvoke(New MethodInvoker(AddressOf Dialog.Controls.OfType(Of Button).First(Function(B) B.Text = Accept).PerformClick))
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Answerer.Dispose()
        If Form IsNot Nothing Then Form.Dispose()
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(Folder, True)
    End Sub
End Class
