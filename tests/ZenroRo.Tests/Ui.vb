Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Drives the program's own forms as a user would. Each test runs on a new thread, so the forms'
''' default instances are new for it; modal dialogs and message boxes are answered by a timer.
''' </summary>
Friend Module Ui

    Friend Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                Finally
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        f.Dispose()
                                    Next
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        If Not t.Join(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("The program stopped answering.")
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Friend Sub Pump()
        For i As Integer = 1 To 20
            Application.DoEvents()
            Thread.Sleep(5)
        Next
    End Sub

    ''' <summary>Runs act when form f is on screen, from a timer that ticks inside its modal loop.</summary>
    Friend Sub WhenShown(f As Form, act As Action)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   If f.Visible Then
                                       timer.Stop()
                                       act()
                                   End If
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Shows frmInput and answers the unit dialog with the button that pick chooses.</summary>
    Friend Function Start(pick As Func(Of frmInit, Button)) As frmInput
        Dim main As frmInput = ZenroRo.My.MyProject.Forms.frmInput
        Dim dialog As frmInit = ZenroRo.My.MyProject.Forms.frmInit
        WhenShown(dialog, Sub()
                              pick(dialog).PerformClick()
                              ' A button that fails to close the dialog fails the test instead of hanging it.
                              If dialog.Visible Then dialog.Close()
                          End Sub)
        main.Show()
        Pump()
        Return main
    End Function

    ''' <summary>Runs act, closing each message box that it opens; returns their captions.</summary>
    Friend Function Messages(act As Action) As List(Of String)
        Dim captions As New List(Of String)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                                           captions.Add(f.Text)
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        act()
        Pump()
        timer.Stop()
        Return captions
    End Function

    ''' <summary>Counts the pixels of bmp that are not white.</summary>
    Friend Function Inked(bmp As Bitmap) As Integer
        Dim n As Integer = 0
        For x As Integer = 0 To bmp.Width - 1
            For y As Integer = 0 To bmp.Height - 1
                If bmp.GetPixel(x, y).ToArgb() <> Color.White.ToArgb() Then n += 1
            Next
        Next
        Return n
    End Function

    ''' <summary>Fills the ten input boxes in screen order: Fs, d, Wr, alpha, beta, gamma, l, h, Wp, V.</summary>
    Friend Sub Enter(f As frmInput, ParamArray values As String())
        For i As Integer = 0 To 9
            f.txtInput(i).Text = values(i)
        Next
    End Sub

End Module
