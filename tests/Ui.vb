Imports System.Threading
Imports System.Windows.Forms

' The forms of the program live on one thread for the whole run, as in the program; each test
' hands its steps to that thread and pumps its messages while it waits.
Public Module Ui
    Private ReadOnly Work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private uiThread As Thread

    Public Sub Run(ByVal steps As Action)
        If uiThread Is Nothing Then
            uiThread = New Thread(Sub()
                                      For Each a As Action In Work.GetConsumingEnumerable()
                                          a()
                                      Next
                                  End Sub)
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.IsBackground = True
            uiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         steps()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     done.Set()
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(5)) Then
            ' A dialog that nobody answers: it is closed so that the run goes on, and the test fails.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If f.Modal Then f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
            Next
            done.Wait(TimeSpan.FromMinutes(1))
            Throw New TimeoutException("The steps did not end within 5 minutes.")
        End If
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ' Pumps messages until the condition holds or the time runs out.
    Public Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20) As Boolean
        Dim limit As Date = Now.AddSeconds(seconds)
        While Not condition()
            If Now > limit Then Return False
            ' Only the forms' thread pumps: Mono's X11 driver is not safe from two threads.
            If Thread.CurrentThread Is uiThread Then Application.DoEvents()
            Thread.Sleep(20)
        End While
        Return True
    End Function

    ' The open form of that type, if any.
    Public Function OpenForm(Of T As Form)() As T
        For Each f As Form In Application.OpenForms
            If TypeOf f Is T Then Return CType(f, T)
        Next
        Return Nothing
    End Function

    ' Runs an action on the form of that type once it is open (from a timer, so that it also
    ' works while the program sits in that form's ShowDialog).
    Public Sub WhenOpen(Of T As Form)(ByVal act As Action(Of T))
        Dim tmr As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 Dim f As T = OpenForm(Of T)()
                                 If f IsNot Nothing AndAlso f.Visible Then
                                     tmr.Stop()
                                     act(f)
                                 End If
                             End Sub
        tmr.Start()
    End Sub
End Module
