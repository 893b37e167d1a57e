Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the forms of a test as the program runs them: on a thread of the test's own, where
''' My.Forms gives new default instances.
''' </summary>
Friend Module Ui

    ' The example input of the README: FS, d, Wr, α, β, γ, l, h, Wp, V.
    Friend ReadOnly Example() As String = {"20", "100", "10", "20", "80", "20", "20", "30", "2", "350"}

    Friend Sub Run(ByVal action As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    action()
                                Catch ex As Exception
                                    failure = ex
                                Finally
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If Not f.InvokeRequired Then f.Dispose()
                                    Next
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    ''' <summary>
    ''' Opens the input window with the unit dialog already answered (kgf), and the centre lines
    ''' through the middle of Picture1 as at the program's start.
    ''' </summary>
    Friend Function OpenInput() As frmInput
        g_Init = True
        g_Tani = 0
        Lx.y1 = 150
        Ly.x1 = 150
        Dim f As frmInput = ZenviVo.My.MyProject.Forms.frmInput
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Opens the input window, enters the example and presses 選定.
    ''' </summary>
    Friend Function SelectExample() As frmInput
        Dim f As frmInput = OpenInput()
        Fill(f, Example)
        Dismiss(f.cmdResult)
        Return f
    End Function

    Friend Sub Fill(ByVal f As frmInput, ByVal values() As String)
        For i As Integer = 0 To values.Length - 1
            f.txtInput(i).Text = values(i)
        Next
    End Sub

    ''' <summary>
    ''' Clicks, closes the message box that the click opens, and returns its title ("" if none).
    ''' </summary>
    Friend Function Dismiss(ByVal button As Button) As String
        Dim title As String = ""
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           title = f.Text
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
        Return title
    End Function

End Module
