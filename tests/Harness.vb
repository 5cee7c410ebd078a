Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one long-lived UI thread (the program's default instances are per thread),
''' answers its message boxes and keeps their texts.
''' </summary>
Public Module Ui
    Private uiThread As Thread
    Private host As Form
    ''' <summary>The texts of the message boxes shown since the last Run.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The answer given to every message box.</summary>
    Public Answer As DialogResult = DialogResult.No
    ''' <summary>Counts the UI threads started; each has its own default instances of the program's forms.</summary>
    Public Generation As Integer

    ''' <summary>Runs the action on a new UI thread, where the program's forms start afresh, then goes back to the shared one.</summary>
    Public Sub RunFresh(action As Action)
        Dim saved = (uiThread, host, Generation)
        uiThread = Nothing
        Try
            Run(action)
        Finally
            uiThread = saved.uiThread
            host = saved.host
            Generation = saved.Generation
        End Try
    End Sub

    Private Sub Start()
        If uiThread IsNot Nothing Then Return
        Generation += 1
        Dim ready As New ManualResetEvent(False)
        uiThread = New Thread(Sub()
                                  'Mono ends the application on an exception in a message handler (a paint that reaches a
                                  'just-closed MDI child); the tests print it and go on.
                                  AddHandler Application.ThreadException, Sub(sender, e) Console.WriteLine("UI: " & e.Exception.Message)
                                  host = New Form With {.ShowInTaskbar = False}
                                  Dim h = host.Handle
                                  Dim watcher As New System.Windows.Forms.Timer With {.Interval = 100, .Enabled = True}
                                  AddHandler watcher.Tick, AddressOf watcher_Tick
                                  ready.Set()
                                  Application.Run()
                              End Sub)
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>Runs the action on the UI thread, with fresh message texts and answer No.</summary>
    Public Sub Run(action As Action)
        Start()
        Messages.Clear()
        Answer = DialogResult.No
        Dim failure As Exception = Nothing
        host.Invoke(Sub()
                        Try
                            action()
                            Application.DoEvents()
                        Catch ex As Exception
                            failure = ex
                        End Try
                    End Sub)
        If failure IsNot Nothing Then Throw New Exception("UI action failed", failure)
    End Sub

    Private Sub watcher_Tick(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Messages.Add(CStr(field.GetValue(f)))
                f.DialogResult = Answer
            End If
        Next
    End Sub
End Module
