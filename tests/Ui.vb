''' <summary>
''' Runs the program's forms on one UI thread with a message loop, as the program does, and closes the modal
''' boxes they open (MsgBox, msgbox_f0, ShowDialog) so that no test waits on one: each box closed is recorded
''' in Shown with its texts, and answered with Answer.
''' </summary>
Public Module Ui
    Private host As Form
    Private hostThread As Threading.Thread
    Private stopping As Boolean
    Public ReadOnly Shown As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    ''' <summary>When set, runs on each modal box before it is closed, as a person would fill it.</summary>
    Public OnModal As Action(Of Form)

    Private Sub StartHost()
        ' A screen that ends the program (Application.Exit) also ends the host: start a new one.
        If host IsNot Nothing AndAlso Not host.IsDisposed AndAlso host.IsHandleCreated Then Exit Sub
        Dim ready As New Threading.ManualResetEvent(False)
        Dim t As New Threading.Thread(Sub()
                                host = New Form With {.ShowInTaskbar = False, .Opacity = 0}
                                AddHandler host.Load, Sub() ready.Set()
                                ' Tests that close every open form leave the host standing.
                                AddHandler host.FormClosing, Sub(o, e) e.Cancel = (e.CloseReason <> CloseReason.ApplicationExitCall)
                                Dim closer As New System.Windows.Forms.Timer With {.Interval = 100}
                                AddHandler closer.Tick, AddressOf CloseModals
                                closer.Start()
                                ' The program's start run in a test's work ends this loop with its own (Mono quits the
                                ' thread's outer loop too): it runs again until the run ends.
                                Do
                                    Application.Run(host)
                                Loop Until stopping OrElse host.IsDisposed
                            End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.IsBackground = True
        If hostThread Is Nothing Then AddHandler AppDomain.CurrentDomain.DomainUnload, AddressOf StopHost
        hostThread = t
        t.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>At the end of the run, disposes the forms left open and ends the UI thread's loop: a UI thread
    ''' that the unload aborts mid-paint leaves Mono's finalizers stuck, and the run ends without its summary.</summary>
    Private Sub StopHost(sender As Object, e As EventArgs)
        If host Is Nothing OrElse host.IsDisposed OrElse Not hostThread.IsAlive Then Exit Sub
        stopping = True
        host.Invoke(Sub()
                        For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot host).ToList()
                            f.Dispose()
                        Next
                        Application.ExitThread()
                    End Sub)
        hostThread.Join(10000)
    End Sub

    Private Sub CloseModals(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal AndAlso f.Visible Then
                If OnModal IsNot Nothing Then OnModal(f)
                SyncLock Shown
                    Shown.Add(Texts(f))
                End SyncLock
                f.DialogResult = Answer
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>Raises a control's key event (OnKeyDown or OnKeyUp, which are protected) as a key pressed in it does.</summary>
    Public Sub Press(c As Control, onKey As String, key As Keys)
        GetType(Control).GetMethod(onKey, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>The texts of a control and of all the controls inside it.</summary>
    Public Function Texts(c As Control) As String
        Dim s As String = c.Text
        ' Mono's MsgBox draws its message instead of holding it in a child control.
        Dim message = c.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If message IsNot Nothing Then s &= " | " & CStr(message.GetValue(c))
        For Each child As Control In c.Controls
            s &= " | " & Texts(child)
        Next
        Return s
    End Function

    ''' <summary>Runs work on the UI thread and waits for it.</summary>
    Public Sub Run(work As Action)
        StartHost()
        Dim err As Exception = Nothing
        host.Invoke(Sub()
                        Try
                            ' The program's start sets this culture too: dates day first, Gregorian.
                            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
                            work()
                        Catch ex As Exception
                            err = ex
                        End Try
                    End Sub)
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    Public Function Run(Of T)(work As Func(Of T)) As T
        Dim result As T
        Run(Sub() result = work())
        Return result
    End Function

    ''' <summary>Texts of the boxes closed since the last call.</summary>
    Public Function TakeShown() As String
        SyncLock Shown
            Dim s As String = String.Join(Environment.NewLine, Shown)
            Shown.Clear()
            Return s
        End SyncLock
    End Function
End Module
