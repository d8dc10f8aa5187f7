Imports System.Reflection

''' <summary>
''' Drives a program's form as a user would: finds its controls by name and raises the handler
''' that a control's event runs.
''' </summary>
Public Module Ui
    Public Function Ctl(form As Form, name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Public Sub Raise(target As Control, eventName As String, Optional e As EventArgs = Nothing)
        target.GetType().GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    Public Sub Type(form As Form, name As String, text As String)
        Ctl(form, name).Text = text
        Raise(Ctl(form, name), "LostFocus")
    End Sub

    Public Sub Click(form As Form, name As String)
        Raise(Ctl(form, name), "Click")
    End Sub
End Module

''' <summary>
''' Answers the modal MessageBox and InputBox dialogs that a test's action opens: a WinForms Timer
''' on the test's thread finds the open dialog, records its caption and text, fills it and closes
''' it. Answers are used in order: "Yes" or "No" for a Yes/No box, the typed text for an InputBox.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Captions As New List(Of String)
    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly answers As Queue(Of String)
    Private WithEvents timer As New Timer With {.Interval = 20}

    Public Sub New(ParamArray answers As String())
        Me.answers = New Queue(Of String)(answers)
        timer.Start()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs) Handles timer.Tick
        Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If dialog Is Nothing Then Exit Sub
        Dim hidden = BindingFlags.Instance Or BindingFlags.NonPublic
        Captions.Add(dialog.Text)
        Dim message = dialog.GetType().GetField("msgbox_text", hidden)
        If message IsNot Nothing Then
            Texts.Add(CStr(message.GetValue(dialog)))
            Dim buttons = CType(dialog.GetType().GetField("msgbox_buttons", hidden).GetValue(dialog), MessageBoxButtons)
            dialog.DialogResult = If(buttons = MessageBoxButtons.YesNo, CType([Enum].Parse(GetType(DialogResult), answers.Dequeue()), DialogResult), DialogResult.OK)
        Else
            Dim prompt = dialog.Controls.OfType(Of Label)().FirstOrDefault()
            Texts.Add(If(prompt Is Nothing, "", prompt.Text))
            Dim box = dialog.Controls.OfType(Of TextBox)().FirstOrDefault()
            If box IsNot Nothing AndAlso answers.Count > 0 Then box.Text = answers.Dequeue()
            dialog.DialogResult = DialogResult.OK
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class

''' <summary>
''' A temporary folder holding a copy of the repository's c:/vb_project (and its C: link), set as
''' the current directory while a test runs, as ./start.sh runs a program from the repository root.
''' </summary>
Public Class DataFolder
    Implements IDisposable

    Private ReadOnly previous As String = Environment.CurrentDirectory
    Public ReadOnly Root As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Public Sub New()
        Dim repository = IO.Path.GetFullPath(IO.Path.Combine(New Uri(GetType(DataFolder).Assembly.CodeBase).LocalPath, "../../../../../.."))
        IO.Directory.CreateDirectory(Root)
        Process.Start("cp", $"-a ""{repository}/c:"" ""{repository}/C:"" ""{Root}""").WaitForExit()
        Environment.CurrentDirectory = Root
    End Sub

    ''' <summary>The text of a file under c:/vb_project, e.g. "dat/acc-mas.txt".</summary>
    Public Function Read(name As String) As String
        Return IO.File.ReadAllText(IO.Path.Combine(Root, "c:/vb_project", name))
    End Function

    Public Sub Write(name As String, text As String)
        IO.File.WriteAllText(IO.Path.Combine(Root, "c:/vb_project", name), text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = previous
        IO.Directory.Delete(Root, True)
    End Sub
End Class
