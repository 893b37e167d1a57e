Public Class frmInit

    Private Sub frmInit_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Left = (Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
        Me.Top = (Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2

    End Sub

    ''' <summary>
    ''' 0 selects Kgf, 1 selects N.
    ''' </summary>
    Private Sub cmdSel1_Click(sender As Object, e As EventArgs) Handles cmdSel1.Click
        g_Tani = 0
        Me.Close()
    End Sub

    Private Sub cmdSel2_Click(sender As Object, e As EventArgs) Handles cmdSel2.Click
        g_Tani = 1
        Me.Close()
    End Sub

    ''' <summary>
    ''' Quits the whole program, so no unit is chosen. End, since under Mono the quit message of
    ''' Application.Exit ends only this dialog's loop and leaves the program running.
    ''' </summary>
    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        End
    End Sub

End Class
