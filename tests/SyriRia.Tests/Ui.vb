Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs test code on one UI thread, as the program runs on one (its default form instances
''' belong to the thread that made them), and answers the dialogs that the code opens: message
''' boxes are recorded in Messages and closed; other modal forms go to the answers given with
''' Answer, in order, or are cancelled.
''' </summary>
Public Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private uiThread As Thread
    Private WithEvents ticker As System.Windows.Forms.Timer
    Private ReadOnly answers As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Public ReadOnly Messages As New List(Of String)

    Friend ReadOnly Property Forms As SyriRia.My.MyProject.MyForms
        Get
            Return SyriRia.My.MyProject.Forms
        End Get
    End Property

    Public Sub Answer(Of T As Form)(act As Action(Of T))
        answers.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) act(CType(f, T))))
    End Sub

    ''' <summary>
    ''' Runs act on the UI thread with Messages and the answers cleared first; rethrows what it
    ''' throws.
    ''' </summary>
    Public Sub Run(act As Action)
        If uiThread Is Nothing Then
            uiThread = New Thread(AddressOf Pump) With {.IsBackground = True}
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.Start()
        End If
        Dim done As New ManualResetEventSlim
        Dim failure As Exception = Nothing
        work.Add(Sub()
                     Messages.Clear()
                     Try
                         act()
                         Application.DoEvents()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     answers.Clear()
                     done.Set()
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(3)) Then Throw New TimeoutException("UI step did not end")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Invokes a form's own event handler, as a click on its control does.
    ''' </summary>
    Public Sub Click(form As Form, handler As String)
        Dim m = form.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Try
            m.Invoke(form, New Object() {form, EventArgs.Empty})
        Catch ex As TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    Private Sub Pump()
        ticker = New System.Windows.Forms.Timer With {.Interval = 50}
        ticker.Start()
        For Each act In work.GetConsumingEnumerable()
            act()
        Next
    End Sub

    Private Sub ticker_Tick(sender As Object, e As EventArgs) Handles ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse Not f.Modal Then Continue For
            If f.GetType().FullName = "System.Windows.Forms.MessageBox+MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                f.DialogResult = DialogResult.OK
                Continue For
            End If
            Dim i = answers.FindIndex(Function(a) a.Key.IsInstanceOfType(f))
            If i < 0 Then
                Messages.Add("[" & f.Name & "]")
                f.DialogResult = DialogResult.Cancel
            Else
                Dim act = answers(i).Value
                answers.RemoveAt(i)
                act(f)
            End If
        Next
    End Sub
End Module
