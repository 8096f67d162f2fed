Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

' One test at a time: some change this machine's test network while they run.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test's body on one thread, as the program runs on its one UI thread: the forms'
''' default instances (My.Forms) belong to the thread that made them.
''' </summary>
Friend Module Ui

    Private ReadOnly Work As BlockingCollection(Of Action) = StartUiThread()

    Private Function StartUiThread() As BlockingCollection(Of Action)
        Dim queue As New BlockingCollection(Of Action)
        Dim t As New Thread(Sub()
                                For Each item As Action In queue.GetConsumingEnumerable()
                                    item()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return queue
    End Function

    ''' <summary>Runs body on the UI thread, then closes every window it left open.</summary>
    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                             f.Dispose()
                         Next
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The open window of type T, or Nothing.</summary>
    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    ''' <summary>Shows the main window, the start's own instance of F000_IconMain.</summary>
    Public Function ShowMain() As NetWork.F000_IconMain
        Dim main As NetWork.F000_IconMain = NetWork.My.MyProject.Forms.F000_IconMain
        main.Show()
        Return main
    End Function

    ''' <summary>Opens a tool window as the user does: from its button on the main window.</summary>
    Public Function OpenTool(Of T As Form)(ByVal button As Func(Of NetWork.F000_IconMain, Button)) As T
        button(ShowMain()).PerformClick()
        Return OpenForm(Of T)()
    End Function

End Module

''' <summary>
''' Answers the program's modal dialogs as a user would, one reply each, in order: a message box
''' gets the DialogResult named by the reply ("Yes", "No", "OK"); an input box gets the reply
''' typed in and OK. Messages holds the text of every message box answered.
''' </summary>
Friend Class Answers
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Replies As Queue(Of String)
    Private WithEvents Clock As New Windows.Forms.Timer With {.Interval = 50}

    Public Sub New(ByVal ParamArray replies() As String)
        Me.Replies = New Queue(Of String)(replies)
        Clock.Start()
    End Sub

    Private Sub Clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not f.Visible OrElse Replies.Count = 0 Then Continue For
            Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(f)))
                f.DialogResult = CType([Enum].Parse(GetType(DialogResult), Replies.Dequeue()), DialogResult)
            Else
                f.Controls.OfType(Of TextBox)().First().Text = Replies.Dequeue()
                f.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Dispose()
    End Sub
End Class
