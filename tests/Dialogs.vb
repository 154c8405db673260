Imports System.Reflection

<Assembly: TestFramework("Tests.WatchedFramework", "Tests")>

''' <summary>
''' Answers the modal windows a job opens, as a user would: a timer on the UI thread finds the
''' next open window (a message box or a form by name) and clicks one of its buttons, keeping
''' each message box's text.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Private WithEvents Tick As New Timer With {.Interval = 150}
    Private ReadOnly Answers As New Queue(Of String)
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>Each answer is a button's text ("Yes", "OK"...) or "FormName.buttonName".</summary>
    Public Sub New(ParamArray answersInOrder As String())
        For Each a In answersInOrder
            Answers.Enqueue(a)
        Next
        Tick.Start()
    End Sub

    Private Sub OnTick(sender As Object, e As EventArgs) Handles Tick.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse Not f.Modal Then Continue For
            Dim isBox = f.GetType().Name.Contains("MessageBox")
            If isBox Then
                Dim fi = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messages.Add(If(fi IsNot Nothing, CStr(fi.GetValue(f)), f.Text))
            End If
            Dim answer = If(Answers.Count > 0, Answers.Dequeue(), If(isBox, "OK", Nothing))
            If answer Is Nothing Then Continue For
            Dim target = FindButton(f, answer)
            If target IsNot Nothing Then
                target.PerformClick()
            Else
                f.Close()
            End If
            Return
        Next
    End Sub

    Private Shared Function FindButton(root As Control, answer As String) As Button
        Dim name = If(answer.Contains("."), answer.Substring(answer.IndexOf("."c) + 1), Nothing)
        For Each c As Control In root.Controls
            Dim b = TryCast(c, Button)
            If b IsNot Nothing AndAlso ((name IsNot Nothing AndAlso b.Name = name) OrElse b.Text.Replace("&", "") = answer) Then Return b
            Dim inner = FindButton(c, answer)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Tick.Stop()
        Tick.Dispose()
    End Sub

    Private Shared ReadOnly Seen As New Dictionary(Of Form, Date)
    Private Shared Watchdog As Threading.Timer

    ''' <summary>
    ''' Closes a modal window that no test answers within ten seconds (a message box a timer of
    ''' the program raised after its test ended), so that it fails that test instead of hanging
    ''' the run; its text goes to the error output.
    ''' </summary>
    Public Shared Sub StartWatchdog()
        Watchdog = New Threading.Timer(
            Sub()
                Try
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If Not f.Modal OrElse f.IsDisposed Then Seen.Remove(f) : Continue For
                        If Not Seen.ContainsKey(f) Then Seen(f) = Date.Now : Continue For
                        If (Date.Now - Seen(f)).TotalSeconds < 10 Then Continue For
                        Seen.Remove(f)
                        Console.Error.WriteLine("Closed an unanswered window: " & f.Text)
                        f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                    Next
                Catch
                End Try
            End Sub, Nothing, 1000, 1000)
    End Sub
End Class

''' <summary>The test framework, with the watchdog for unanswered windows running.</summary>
Public Class WatchedFramework
    Inherits Xunit.Sdk.XunitTestFramework

    Public Sub New(sink As Xunit.Abstractions.IMessageSink)
        MyBase.New(sink)
        Dialogs.StartWatchdog()
    End Sub
End Class
