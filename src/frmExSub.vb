Imports System.IO

Public Class frmExSub

    ''' <summary>
    ''' Opens at the top right of the screen, beside the centred menu, whose buttons stay in reach.
    ''' </summary>
    Private Sub frmExSub_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Left = Screen.PrimaryScreen.Bounds.Width - Me.Width
        Me.Top = 0
    End Sub

    ''' <summary>
    ''' Every Show, the first one and each later one while the form is open, displays the document
    ''' that g_FileName names, read from the program's folder.
    ''' </summary>
    Public Shadows Sub Show()
        Me.Text = Path.GetFileNameWithoutExtension(g_FileName)
        txtDocument.Text = File.ReadAllText(Path.Combine(My.Application.Info.DirectoryPath, g_FileName))
        txtDocument.Select(0, 0)
        MyBase.Show()
    End Sub

End Class
