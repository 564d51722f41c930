Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs every test on one thread, as the program runs on its one UI thread: the forms' default
''' instances (My.Forms) belong to the thread that made them. While a test runs, the dialogs that
''' the program opens are answered from Answers, as a user would answer them, and each is recorded
''' in Shown; a dialog that no answer was queued for is cancelled, or answered No or OK where it
''' has no Cancel.
''' </summary>
Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private Worker As Thread
    Public ReadOnly Answers As New Queue(Of String)
    Public ReadOnly Shown As New List(Of String)

    Public Sub Run(ByVal test As Action)
        SyncLock Work
            If Worker Is Nothing Then
                Worker = New Thread(Sub()
                                        For Each item As Action In Work.GetConsumingEnumerable()
                                            item()
                                        Next
                                    End Sub)
                Worker.IsBackground = True
                Worker.SetApartmentState(ApartmentState.STA)
                Worker.Start()
            End If
        End SyncLock
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        Work.Add(Sub()
                     Answers.Clear()
                     Shown.Clear()
                     Dim watch As New Windows.Forms.Timer With {.Interval = 50}
                     AddHandler watch.Tick, AddressOf AnswerDialog
                     watch.Start()
                     Try
                         test()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     watch.Dispose()
                     done.Set()
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The main window as the program starts it, past its splash; restart closes the running one first.</summary>
    Public Function Editor(Optional ByVal restart As Boolean = False) As ElviNix.Form1
        If restart Then ElviNix.My.MyProject.Forms.Form1 = Nothing
        Dim main As ElviNix.Form1 = ElviNix.My.MyProject.Forms.Form1
        If Not main.Visible Then main.Show()
        WaitFor(Function() main.TabControl1.Visible)
        Return main
    End Function

    ''' <summary>Raises a control's protected event, such as OnMouseClick or OnKeyUp, as the user does.</summary>
    Public Sub Raise(ByVal control As Control, ByVal eventMethod As String, ByVal args As EventArgs)
        control.GetType().GetMethod(eventMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {args})
    End Sub

    ''' <summary>Selects a list's item with a click, or a double click, as the user does.</summary>
    Public Sub Pick(ByVal list As ListBox, ByVal index As Integer, Optional ByVal clicks As Integer = 1)
        list.SelectedIndex = index
        Raise(list, If(clicks = 2, "OnMouseDoubleClick", "OnMouseClick"), New MouseEventArgs(MouseButtons.Left, clicks, 0, 0, 0))
    End Sub

    ''' <summary>Lets the message loop run until the condition holds.</summary>
    Public Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 120)
        Dim limit As Date = Now.AddSeconds(seconds)
        Do Until condition()
            If Now > limit Then Throw New TimeoutException()
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' A message box is answered by its button; a file dialog by a file name typed into it and its
    ''' Open or Save button.
    ''' </summary>
    Private Sub AnswerDialog(ByVal sender As Object, ByVal e As EventArgs)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
            If dialog.GetType().Assembly IsNot GetType(Form).Assembly OrElse Not dialog.Visible Then Continue For
            Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Shown.Add(dialog.Text & ": " & If(text Is Nothing, "", CStr(text.GetValue(dialog)).Trim()))
            Dim buttons = dialog.Controls.OfType(Of Button)()
            If Answers.Count = 0 Then
                buttons.First(Function(b) b.Text = "Cancel" OrElse b Is buttons.Last()).PerformClick()
            ElseIf text Is Nothing Then
                dialog.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Answers.Dequeue()
                buttons.First(Function(b) b.Text = "Open" Or b.Text = "Save").PerformClick()
            Else
                Dim answer As String = Answers.Dequeue()
                buttons.First(Function(b) b.Text = answer).PerformClick()
            End If
        Next
    End Sub
End Module
