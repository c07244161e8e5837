Imports System.Reflection

''' <summary>
''' Gives each test its own working folder, starts the main form as My.Application does, raises
''' the controls' own events, and answers the message boxes that the forms show.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    ''' <summary>The text of each message box answered so far.</summary>
    Protected ReadOnly Messages As New List(Of String)
    Private ReadOnly previousFolder As String = Environment.CurrentDirectory
    Private WithEvents answerTimer As New Timer With {.Interval = 50}
    Private answer As DialogResult

    Protected Sub New()
        IO.Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    Protected Function Vehicles(ParamArray parts() As String) As String
        Return IO.Path.Combine({Folder, "Vehicles"}.Concat(parts).ToArray())
    End Function

    ''' <summary>Creates a file in the working folder and returns its full path.</summary>
    Protected Function MakeFile(name As String, Optional text As String = "data") As String
        Dim path = IO.Path.Combine(Folder, name)
        IO.File.WriteAllText(path, text)
        Return path
    End Function

    ''' <summary>Creates and shows the main form through My.Application's OnCreateMainForm.</summary>
    Protected Function StartMain() As Global.AddonX.addonX
        Dim app As New Global.AddonX.My.MyApplication()
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        GetType(Global.AddonX.My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main As Global.AddonX.addonX = GetType(Global.AddonX.My.MyApplication).GetProperty("MainForm", flags).GetValue(app)
        main.Show()
        Return main
    End Function

    ''' <summary>The next message box shown is answered with this button.</summary>
    Protected Sub AnswerNext(result As DialogResult)
        answer = result
        answerTimer.Start()
    End Sub

    Private Sub AnswerBox(sender As Object, e As EventArgs) Handles answerTimer.Tick
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            answerTimer.Stop()
            Messages.Add(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
            box.DialogResult = answer
        Next
    End Sub

    Protected Shared Sub Raise(control As Control, eventMethod As String, args As EventArgs)
        GetType(Control).GetMethod(eventMethod, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {args})
    End Sub

    Protected Shared Sub Drop(box As TextBox, ParamArray paths() As String)
        Dim args As New DragEventArgs(New DataObject(DataFormats.FileDrop, paths), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
        Raise(box, "OnDragEnter", args)
        Assert.Equal(DragDropEffects.Copy, args.Effect)
        Raise(box, "OnDragDrop", args)
    End Sub

    ''' <summary>Types a command into the command box and presses Enter.</summary>
    Protected Shared Sub Command(main As Global.AddonX.addonX, text As String)
        main.bCommand.Text = text
        Raise(main.bCommand, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        answerTimer.Dispose()
        For Each openForm In Application.OpenForms.Cast(Of Form)().ToList()
            openForm.Dispose()
        Next
        Environment.CurrentDirectory = previousFolder
        IO.Directory.Delete(Folder, True)
    End Sub
End Class
