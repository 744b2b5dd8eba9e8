Imports System.Reflection
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the modal dialogs (MessageBox, ShowDialog) that the forms under test open, and records
''' the text of each message box. A test queues its answers in order: a DialogResult for a message
''' box (OK when none is queued), or an Action(Of Form) that works a form shown with ShowDialog.
''' Each test also runs in a fresh temporary working folder, the program's data folder under Mono.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Folder As String
    Private ReadOnly answers As New Queue(Of Object)
    Private ReadOnly seen As New HashSet(Of Form)
    Private ReadOnly oldFolder As String = IO.Directory.GetCurrentDirectory()
    Private WithEvents timer As New Timer With {.Interval = 20}

    Public Sub New()
        Folder = IO.Path.Combine(IO.Path.GetTempPath(), "rakuraku-test-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Folder)
        IO.Directory.SetCurrentDirectory(Folder)
        timer.Start()
    End Sub

    Public Sub Answer(ParamArray replies As Object())
        For Each r In replies
            answers.Enqueue(r)
        Next
    End Sub

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Modal OrElse Not f.Visible OrElse seen.Contains(f) Then Continue For
            seen.Add(f)
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            Dim form = f
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(f)))
                Dim result = If(answers.Count > 0 AndAlso TypeOf answers.Peek() Is DialogResult, CType(answers.Dequeue(), DialogResult), DialogResult.OK)
                f.BeginInvoke(New MethodInvoker(Sub() form.DialogResult = result))
            ElseIf answers.Count > 0 AndAlso TypeOf answers.Peek() Is Action(Of Form) Then
                Dim work = CType(answers.Dequeue(), Action(Of Form))
                f.BeginInvoke(New MethodInvoker(Sub() work(form)))
            Else
                f.BeginInvoke(New MethodInvoker(Sub() form.Close()))
            End If
        Next
    End Sub

    ''' <summary>Shows a form as the program does, and lets its Load (and any dialogs) run.</summary>
    Public Shared Function Open(Of T As Form)(ByVal f As T) As T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Raises a control's Leave event, where the screens check what was typed.</summary>
    Public Shared Sub Leave(ByVal c As Control)
        GetType(Control).GetMethod("OnLeave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        IO.Directory.SetCurrentDirectory(oldFolder)
        Try
            IO.Directory.Delete(Folder, True)
        Catch ex As IO.IOException
        End Try
    End Sub
End Class
