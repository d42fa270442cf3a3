''' <summary>
''' Runs the test code on one UI thread with a message loop, in a temporary working folder (the
''' configuration file is opened relative to it), and answers modal windows as a user would: each
''' pending answer is tried on the open windows, and any other message box is closed with OK and
''' its text kept in Messages.
''' </summary>
Public Module UI
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "rs232-tests-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly answers As New List(Of Func(Of Form, Boolean))
    Private context As SynchronizationContext
    Private stuck As Boolean

    Private Sub Start()
        If context IsNot Nothing Then Return
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        Serial_Events.Start()
        Dim ready As New ManualResetEvent(False)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         context = New WindowsFormsSynchronizationContext()
                                         Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                                         AddHandler timer.Tick, AddressOf Answer_Open_Windows
                                         timer.Start()
                                     Catch ex As Exception
                                         failure = ex
                                         Return
                                     Finally
                                         ready.Set()
                                     End Try
                                     Application.Run()
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        ready.WaitOne()
        If failure IsNot Nothing Then Throw New Exception("The UI thread did not start: " & failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Runs the action on the UI thread. An action still waiting after two minutes (a window that
    ''' nothing answered) fails its test, and the tests after it fail at once.
    ''' </summary>
    Public Sub Run(ByVal action As Action)
        Start()
        If stuck Then Throw New TimeoutException("An earlier test left the UI thread waiting.")
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        context.Post(Sub()
                         Try
                             action()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub, Nothing)
        If Not done.WaitOne(TimeSpan.FromMinutes(2)) Then
            stuck = True
            Throw New TimeoutException("The test did not end within two minutes.")
        End If
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' The next open window for which answer returns True (it has answered and closed the window)
    ''' is answered by it; a window not yet ready to take the answer is tried again.
    ''' </summary>
    Public Sub Answer(ByVal answer As Func(Of Form, Boolean))
        SyncLock answers
            answers.Add(answer)
        End SyncLock
    End Sub

    ''' <summary>Drops the answers that no window has used.</summary>
    Public Sub Forget()
        SyncLock answers
            answers.Clear()
        End SyncLock
    End Sub

    ''' <summary>Clicks the named button of the open window of that name.</summary>
    Public Function Click(ByVal window As String, ByVal button As String) As Func(Of Form, Boolean)
        Return Function(f As Form)
                   If f.Name <> window OrElse Not f.Visible Then Return False
                   CType(f.Controls.Find(button, True)(0), Button).PerformClick()
                   Return Not f.Visible
               End Function
    End Function

    ''' <summary>Types the file name into the open file dialog and presses its Open (or Save) button.</summary>
    Public Function Pick_File(ByVal dialog As FileDialog, ByVal file_name As String) As Func(Of Form, Boolean)
        Return Function(f As Form)
                   Dim name_box = CType(Dialog_Part(dialog, "fileNameComboBox"), ComboBox)
                   If Not name_box.Visible Then Return False
                   name_box.Text = file_name
                   CType(Dialog_Part(dialog, "openSaveButton"), Button).PerformClick()
                   Return True
               End Function
    End Function

    ''' <summary>Presses the Cancel button of the open file dialog.</summary>
    Public Function Cancel_File(ByVal dialog As FileDialog) As Func(Of Form, Boolean)
        Return Function(f As Form)
                   Dim cancel = CType(Dialog_Part(dialog, "cancelButton"), Button)
                   If Not cancel.Visible Then Return False
                   cancel.PerformClick()
                   Return True
               End Function
    End Function

    Private Function Dialog_Part(ByVal dialog As FileDialog, ByVal part As String) As Object
        Return GetType(FileDialog).GetField(part, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialog)
    End Function

    ''' <summary>Pumps the message loop for the given time, so timers and invoked events run.</summary>
    Public Sub Wait(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    Private Sub Answer_Open_Windows(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
            SyncLock answers
                For Each pending In answers.ToArray()
                    If pending(f) Then
                        answers.Remove(pending)
                        Exit For
                    End If
                Next
            End SyncLock
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim text As String = ""
                For Each field In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
                    If field.FieldType Is GetType(String) Then text &= CStr(field.GetValue(f))
                Next
                Messages.Add(text)
                f.DialogResult = DialogResult.OK
                f.Close()
            End If
        Next
    End Sub
End Module
