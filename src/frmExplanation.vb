''' <summary>
''' Centres itself on the primary screen, and each of five buttons puts one resource into the shared
''' g_FileName before showing frmExSub, so the value must be set before Show. Closing this form also
''' closes frmExSub when it is visible.
''' </summary>
Public Class frmExplanation

    Private Sub frmExplanation_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The / gives a Double that is rounded into Left: a 1920-pixel screen and a 501-pixel form
        ' give 709.5, stored as 710.
        Me.Left = (Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
        Me.Top = (Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2

    End Sub

    Private Sub cmdReturn_Click(sender As Object, e As EventArgs) Handles cmdReturn.Click
        Me.Close()
    End Sub

    Private Sub cmdExplain1_Click(sender As Object, e As EventArgs) Handles cmdExplain1.Click
        g_FileName = My.Resources.res_file_1
        frmExSub.Show()
    End Sub

    Private Sub cmdExplain2_Click(sender As Object, e As EventArgs) Handles cmdExplain2.Click
        g_FileName = My.Resources.res_file_2
        frmExSub.Show()
    End Sub

    Private Sub cmdExplain3_Click(sender As Object, e As EventArgs) Handles cmdExplain3.Click
        g_FileName = My.Resources.res_file_3
        frmExSub.Show()
    End Sub

    Private Sub cmdExplain4_Click(sender As Object, e As EventArgs) Handles cmdExplain4.Click
        g_FileName = My.Resources.res_file_4
        frmExSub.Show()
    End Sub

    Private Sub cmdExplain5_Click(sender As Object, e As EventArgs) Handles cmdExplain5.Click
        g_FileName = My.Resources.res_file_5
        frmExSub.Show()
    End Sub

    Private Sub frmExplanation_FormClosed(sender As Object, e As FormClosedEventArgs)

    End Sub

    Private Sub frmExplanation_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' frmExSub is closed only while it is shown, so it does not stay open after this form goes
        ' away.
        If frmExSub.Visible Then
            frmExSub.Close()
        End If
    End Sub

End Class
