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
    ''' <summary>The program's forms of the UI thread (each thread has its own).</summary>
    Friend ReadOnly Property Forms As billing1.My.MyProject.MyForms
        Get
            Return billing1.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The text a print viewer shows (report name, parameters, rows).</summary>
    Public Function Page(crv As CrystalDecisions.Windows.Forms.CrystalReportViewer) As String
        Return crv.Controls("txtpage").Text
    End Function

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

''' <summary>What a user does to a control, raised as the control raises it (its handlers run).</summary>
Public Module Gestures
    Private Const Flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    ''' <summary>A key pressed in a control (its KeyDown handlers run).</summary>
    Public Sub Press(c As Control, key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Flags).Invoke(c, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>Focus entering or leaving a control (its Enter or Leave handlers run).</summary>
    Public Sub Focus(c As Control, Optional leave As Boolean = False)
        GetType(Control).GetMethod(If(leave, "OnLeave", "OnEnter"), Flags).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>The grid row whose cell col holds the value, or -1.</summary>
    Public Function RowOf(g As DataGridView, col As Integer, value As Object) As Integer
        For Each r As DataGridViewRow In g.Rows
            If Convert.ToString(r.Cells(col).Value) = CStr(value) Then Return r.Index
        Next
        Return -1
    End Function

    ''' <summary>A click on a grid cell (its CellClick handlers run).</summary>
    Public Sub ClickCell(g As DataGridView, col As Integer, row As Integer)
        GetType(DataGridView).GetMethod("OnCellClick", Flags).Invoke(g, {New DataGridViewCellEventArgs(col, row)})
    End Sub

    ''' <summary>A click on the link (LinkLabel has no PerformClick).</summary>
    Public Sub ClickLink(l As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Flags).Invoke(l, {New LinkLabelLinkClickedEventArgs(l.Links(0))})
    End Sub

    ''' <summary>Picks the list item whose text or sub-item text equals the given text and presses Enter on it.</summary>
    Public Sub PickByEnter(l As ListView, text As String)
        Assert.True(l.Visible, l.Name & " is not shown")
        l.CreateControl()
        Dim item = l.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Any(Function(s) s.Text = text))
        item.Selected = True
        item.Focused = True
        Press(l, Keys.Enter)
    End Sub
End Module
