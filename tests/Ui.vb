''' <summary>
''' What the tests share. Mono's Windows Forms and the My.Forms default instances both belong to the
''' thread that made them, so every test runs its window work on one thread, as the program does.
''' </summary>
Module Ui
    Private ReadOnly Jobs As New System.Collections.Concurrent.BlockingCollection(Of Action)()
    Private Worker As System.Threading.Thread

    Sub Run(ByVal job As Action)
        If Worker Is Nothing Then
            Worker = New System.Threading.Thread(Sub()
                                                     For Each queued In Jobs.GetConsumingEnumerable()
                                                         queued()
                                                     Next
                                                 End Sub)
            Worker.IsBackground = True
            Worker.Start()
        End If
        Dim failure As System.Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Using done As New System.Threading.ManualResetEventSlim()
            Jobs.Add(Sub()
                         Try
                             job()
                         Catch e As Exception
                             failure = System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(e)
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>The program's default instances of its windows.</summary>
    ReadOnly Property Forms As Global.NORBEVIA.My.MyProject.MyForms
        Get
            Return Global.NORBEVIA.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Closes every window and brings the reader back to its defaults (which drops the link), then
    ''' opens the main window as the program starts it.
    ''' </summary>
    Function Opened() As RFID08
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Dispose()
        Next
        For Each baud As Integer In {9600, 19200, 38400, 57600, 115200}
            If LinkCom(&HFF, &H20, baud) = 0 Then Exit For
        Next
        DeviceRestore(&HFF)
        Forms.RFID08.Show()
        Return Forms.RFID08
    End Function

    ''' <summary>The main window, linked over USB at 9600 baud with its 联接 button.</summary>
    Function Linked() As RFID08
        Opened().linka.PerformClick()
        Return Forms.RFID08
    End Function

    Function Items(ByVal list As ListBox) As String
        Return String.Join("|", list.Items.Cast(Of Object)())
    End Function

    ''' <summary>Whether the box lets the typed key through its KeyPress filter.</summary>
    Function Accepts(ByVal box As Control, ByVal key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(box, {e})
        Return Not e.Handled
    End Function
End Module

Module Loops
    ''' <summary>
    ''' Starts a loop window's loop with its toggle button and stops it from a timer with a second
    ''' click, as a user would. Returns the toggle's caption and whether 退出 was enabled while the
    ''' loop ran.
    ''' </summary>
    Function RunLoop(ByVal toggle As Button, ByVal quit As Button) As String
        Dim seen As String = Nothing
        Using timer As New Timer With {.Interval = 300}
            AddHandler timer.Tick, Sub()
                                       timer.Stop()
                                       seen = toggle.Text & "|" & quit.Enabled
                                       toggle.PerformClick()
                                   End Sub
            timer.Start()
            toggle.PerformClick()
        End Using
        Return seen
    End Function
End Module
