Imports System.Reflection
Imports System.Runtime.ExceptionServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The main window as My.Forms creates it and shows it, after a file has been placed under each
''' given name in the working directory for homeForm_Load to find. Dispose drops every form that
''' My.Forms made on this thread.
''' </summary>
Friend Class MainWindow
    Implements IDisposable

    Friend ReadOnly Forms As Global.ComProtection.My.MyProject.MyForms = Global.ComProtection.My.MyProject.Forms
    Friend ReadOnly Home As Global.ComProtection.homeForm

    Friend Sub New(ByVal ParamArray found() As String)
        For Each name As String In found
            File.WriteAllText(name, "")
        Next
        Home = Forms.homeForm
        Home.Show()
        For Each name As String In found
            File.Delete(name)
        Next
    End Sub

    ''' <summary>
    ''' Calls open, which shows the modal dialog; once that is up and ready() holds, or after 30
    ''' seconds, runs act. Returns whether act closed the dialog; one that it left open is closed all
    ''' the same, so a fault can't hang the run.
    ''' </summary>
    Friend Shared Function Modal(ByVal dialog As Form, ByVal open As Action, ByVal ready As Func(Of Boolean), ByVal act As Action) As Boolean
        Dim acting, closed As Boolean
        Dim closing As FormClosingEventHandler = Sub() closed = acting
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   If dialog.Visible AndAlso (ready() OrElse Date.Now > deadline) Then
                                       timer.Dispose()
                                       acting = True
                                       Try
                                           act()
                                       Finally
                                           acting = False
                                           If Not closed Then dialog.Close()
                                       End Try
                                   End If
                               End Sub
        AddHandler dialog.FormClosing, closing
        timer.Start()
        Try
            open()
        Finally
            timer.Dispose()
            RemoveHandler dialog.FormClosing, closing
        End Try
        Return closed
    End Function

    ''' <summary>Raises a control's protected On... method as a mouse click would, passing on what its handler throws.</summary>
    Friend Shared Sub Raise(ByVal control As Control, Optional ByVal method As String = "OnClick", Optional ByVal e As EventArgs = Nothing)
        Try
            control.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {If(e, EventArgs.Empty)})
        Catch ex As TargetInvocationException
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    Friend Sub Dispose() Implements IDisposable.Dispose
        Forms.downloadForm = Nothing
        Forms.aboutScanners = Nothing
        Forms.AboutBox1 = Nothing
        Forms.homeForm = Nothing
    End Sub

End Class
