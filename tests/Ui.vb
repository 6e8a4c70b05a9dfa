<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The program's default instances (My.Forms) belong to the thread that asks for them, so every
' test runs on one thread that owns the windows, as the program's own thread does.
Friend Module Ui
    Private ReadOnly Host As Form = StartHost()

    Private Function StartHost() As Form
        Dim made As Form = Nothing
        Dim ready As New ManualResetEvent(False)
        Dim owner As New Thread(Sub()
                                    made = New Form()
                                    Dim handle = made.Handle
                                    ready.Set()
                                    Application.Run()
                                End Sub)
        owner.IsBackground = True
        owner.SetApartmentState(ApartmentState.STA)
        owner.Start()
        ready.WaitOne()
        Return made
    End Function

    ''' <summary>Runs body on the windows' thread, with fresh default instances.</summary>
    Friend Sub Run(body As Action)
        Host.Invoke(Sub()
                        MyProject.Forms.soiled1 = Nothing
                        MyProject.Forms.soiled2 = Nothing
                        MyProject.Forms.Form1 = Nothing
                        body()
                    End Sub)
    End Sub

    ''' <summary>Runs body on the windows' thread with soiled window n, fresh.</summary>
    Friend Sub Run(n As Integer, body As Action(Of Sheet))
        Run(Sub() body(Sheet.ForWindow(n)))
    End Sub

    ''' <summary>Clicks opener, which shows its soiled window as a dialog; body runs while it is
    ''' shown. The dialog is hidden afterwards if body left it open.</summary>
    Friend Sub WhileOpen(opener As Button, window As Form, body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Host.BeginInvoke(Sub()
                             Try
                                 body()
                             Catch ex As Exception
                                 failure = ExceptionDispatchInfo.Capture(ex)
                             Finally
                                 If window.Visible Then window.Hide()
                             End Try
                         End Sub)
        opener.PerformClick()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Types text as keys into a box entered by keyboard: each key goes through the
    ''' box's KeyPress event and replaces the selection unless a handler drops it.</summary>
    Friend Sub Type(box As TextBox, text As String)
        box.SelectAll()
        For Each c In text
            If Not Pressed(box, c) Then box.SelectedText = c
        Next
    End Sub

    ''' <summary>Raises KeyPress on box; True where a handler dropped the key.</summary>
    Friend Function Pressed(box As TextBox, c As Char) As Boolean
        Dim e As New KeyPressEventArgs(c)
        Raise(box, "OnKeyPress", e)
        Return e.Handled
    End Function

    Friend Sub Press(box As TextBox, key As Keys)
        Raise(box, "OnKeyDown", New KeyEventArgs(key))
    End Sub

    Private Sub Raise(box As TextBox, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {e})
    End Sub
End Module
