Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: Program>

''' <summary>
''' Answers the modal dialogs that the program opens while a test runs: message boxes and input
''' boxes get Answer and their text goes into Texts; the framework's own dialogs (folder and file
''' pickers) run Choose first (which may wait, with Pump, for what the dialog shows), then get
''' Answer. The program's own forms are left to the test.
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
        tmr.Stop()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal Or f.GetType().Assembly Is GetType(frmMain).Assembly Then Continue For
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Texts.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
            If text Is Nothing AndAlso Choose IsNot Nothing Then Choose(f)
            Dim button = Controls(f).OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = Answer)
            If button IsNot Nothing Then button.PerformClick() Else f.DialogResult = Answer
        Next
        tmr.Start()
    End Sub

    Public Shared Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

    ''' <summary>Lets the program's events and timers run until the condition holds or the time is up.</summary>
    Public Shared Function Pump(ByVal seconds As Integer, ByVal condition As Func(Of Boolean)) As Boolean
        Dim till = Now.AddSeconds(seconds)
        Do Until condition() Or Now > till
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return condition()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        tmr.Dispose()
    End Sub
End Class

''' <summary>The program's default form instances, as its own code reaches them (Forms.frmMain).</summary>
Friend Module Program
    Friend ReadOnly Property Forms As braneDor.My.MyProject.MyForms
        Get
            Return braneDor.My.MyProject.Forms
        End Get
    End Property
End Module

''' <summary>
''' Around each test: the program finds braneDor.exe and its braneDor Utilities through
''' My.Application.Info, which in the test host names the host's own folder, so before the test it
''' names the program's assembly, and the start-up that the main window's first activation runs
''' counts as done (the start's own test runs it); after the test the program's windows are closed
''' (answering what they ask) and their timers stopped, which closing alone leaves running, so that
''' no form or timer of one test runs into the next.
''' </summary>
Public Class ProgramAttribute
    Inherits Xunit.Sdk.BeforeAfterTestAttribute

    Public Overrides Sub Before(ByVal methodUnderTest As MethodInfo)
        GetType(ApplicationServices.ApplicationBase).GetField("m_AssemblyInfo", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(braneDor.My.MyProject.Application, New ApplicationServices.AssemblyInfo(GetType(frmMain).Assembly))
        braneDor.ModMain.bStartUp = False
    End Sub

    Public Overrides Sub After(ByVal methodUnderTest As MethodInfo)
        Using d As New Dialogs(DialogResult.Yes)
            Dim made = Forms.GetType().GetFields(BindingFlags.Public Or BindingFlags.Instance).Select(Function(x) TryCast(x.GetValue(Forms), Form))
            For Each f In Application.OpenForms.Cast(Of Form)().Concat(made).Where(Function(x) x IsNot Nothing AndAlso x.GetType().Assembly Is GetType(frmMain).Assembly).Distinct().ToList()
                For Each t In f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(x) x.FieldType Is GetType(Timer))
                    CType(t.GetValue(f), Timer).Enabled = False
                Next
                Try
                    f.Enabled = True
                Catch ex As NullReferenceException
                    ' Mono's WebBrowser, with no engine, throws when its form is enabled again.
                End Try
                If Not f.IsDisposed Then f.Close()
                If Not f.IsDisposed Then f.Dispose()
            Next
        End Using
        braneDor.ModMain.bClosingProgram = False
    End Sub
End Class
