Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the modal dialogs that the program opens while a test runs: message boxes and input
''' boxes get Answer and their text goes into Texts; the framework's own dialogs (folder and file
''' pickers) run Choose first, then get Answer. The program's own forms are left to the test.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Public Answer As DialogResult
    Public Choose As Action(Of Form)
    Private ReadOnly tmr As New Timer With {.Interval = 50}

    Public Sub New(Optional ByVal answer As DialogResult = DialogResult.OK)
        Me.Answer = answer
        AddHandler tmr.Tick, AddressOf Tick
        tmr.Start()
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal Or f.GetType().Assembly Is GetType(frmMain).Assembly Then Continue For
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Texts.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
            If text Is Nothing AndAlso Choose IsNot Nothing Then Choose(f)
            Dim button = Controls(f).OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = Answer)
            If button IsNot Nothing Then button.PerformClick() Else f.DialogResult = Answer
        Next
    End Sub

    Public Shared Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        tmr.Dispose()
    End Sub
End Class
