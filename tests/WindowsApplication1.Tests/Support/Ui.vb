Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs test code on one long-lived UI thread, as the program runs on its own, and answers the modal
''' dialogs (message boxes, file dialogs, input boxes, the program's own dialog forms) that the code opens.
''' </summary>
Public Module Ui

    Private ReadOnly m_work As New BlockingCollection(Of Action)
    Private m_thread As Thread
    Private m_timer As System.Windows.Forms.Timer
    Private ReadOnly m_replies As New Queue(Of Action(Of Form))
    Private ReadOnly m_answered As New HashSet(Of Form)

    ''' <summary>The texts of the message boxes the code has shown, oldest first.</summary>
    Public ReadOnly Property Messages As New List(Of String)

    Public Sub Run(ByVal work As Action)
        SyncLock m_work
            If m_thread Is Nothing Then
                m_thread = New Thread(Sub()
                                          For Each item In m_work.GetConsumingEnumerable()
                                              item()
                                          Next
                                      End Sub)
                m_thread.IsBackground = True
                m_thread.SetApartmentState(ApartmentState.STA)
                m_thread.Start()
            End If
        End SyncLock
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim
            m_work.Add(Sub()
                           Try
                               If m_timer Is Nothing Then
                                   m_timer = New System.Windows.Forms.Timer With {.Interval = 50}
                                   AddHandler m_timer.Tick, AddressOf Answer_Dialogs
                                   m_timer.Start()
                               End If
                               Messages.Clear()
                               m_replies.Clear()
                               work()
                           Catch ex As Exception
                               failure = ExceptionDispatchInfo.Capture(ex)
                           Finally
                               For Each left_open In Application.OpenForms.Cast(Of Form).ToList()
                                   left_open.Dispose()
                               Next
                               done.Set()
                           End Try
                       End Sub)
            If Not done.Wait(TimeSpan.FromMinutes(2)) Then
                Throw New TimeoutException("The UI thread did not finish; open forms: " &
                                           String.Join(", ", Application.OpenForms.Cast(Of Form).Select(Function(f) f.GetType().Name & " '" & f.Text & "'")))
            End If
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Queues the answer for the next modal dialog that is not a message box (or is one, see Reply).</summary>
    Public Sub OnDialog(ByVal answer As Action(Of Form))
        m_replies.Enqueue(answer)
    End Sub

    ''' <summary>Queues a button choice (Yes, No, OK, Cancel) for the next message box.</summary>
    Public Sub Reply(ByVal result As DialogResult)
        m_replies.Enqueue(Sub(box) box.DialogResult = result)
    End Sub

    ''' <summary>Queues text for the next file dialog or input box, then its OK/Open button.</summary>
    Public Sub Type(ByVal text As String)
        m_replies.Enqueue(Sub(dialog)
                              Dim entry = All_Controls(dialog).First(Function(c) TypeOf c Is TextBox OrElse (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown))
                              entry.Text = text
                              Dim ok = All_Controls(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Open" Or b.Text.Replace("&", "") = "OK")
                              ok.PerformClick()
                          End Sub)
    End Sub

    ''' <summary>Lets queued events (shown forms, timers) run.</summary>
    Public Sub Pump()
        For i = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>A user's click on a control that has no PerformClick (a label used as a tab, a list box).</summary>
    Public Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        Pump()
    End Sub

    ''' <summary>A click on the entry of a list box that starts with the given text.</summary>
    Public Sub Click_Item(ByVal list As ListBox, ByVal starting As String)
        list.SelectedIndex = list.Items.Cast(Of Object).ToList().FindIndex(Function(item) item.ToString().StartsWith(starting))
        Click(list)
    End Sub

    Public Function All_Controls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(All_Controls(c)))
    End Function

    Public Function Open_Form(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault()
    End Function

    ' The answer runs once this timer event has returned, so that the dialogs it opens in turn (a
    ' message box, a picker) are answered by later ticks.
    Private Sub Answer_Dialogs(ByVal sender As Object, ByVal e As EventArgs)
        m_answered.RemoveWhere(Function(f) Not f.Visible)   ' a dialog may be shown again
        For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal And Not m_answered.Contains(f)).ToList()
            m_answered.Add(dialog)
            Dim answer As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.Cancel
            Dim text_field = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text_field IsNot Nothing Then
                Messages.Add(CStr(text_field.GetValue(dialog)))
                answer = Sub(f) f.DialogResult = DialogResult.OK
            End If
            If m_replies.Count > 0 Then answer = m_replies.Dequeue()
            Dim shown = dialog
            dialog.BeginInvoke(New MethodInvoker(Sub() answer(shown)))
        Next
    End Sub

End Module
