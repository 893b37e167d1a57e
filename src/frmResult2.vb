' Shows a results table with one row per entry, filling labels from shared global arrays and
' deciding each row's pass or fail state from two ratio checks. The load handler maps designer
' controls into index arrays, hides the ninth row when g_Type is 2, writes formatted values, and
' records failures in SensCheck and SensCheckSub at first index 1. The print handler sends two
' pages through a VB6-compatible printer, and the return handler closes this form and frmResult1.
Imports Microsoft.VisualBasic.PowerPacks

Public Class frmResult2
    ''' <summary>
    ''' Slots 0 to 8 are filled from designer controls in Load, so rows can be handled by index.
    ''' </summary>
    Private lblTani(3) As Label, lblName(9) As Label, lblF1(9) As Label, lblF2(9) As Label, lblF3(9) As Label, lblF1F2(9) As Label, lblF1F3(9) As Label, lblPE(9) As Label, lblPB(9) As Label
    Private rect_shp(9) As RectangleShape


    Private Sub frmResult2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim FontAfterStrikeout As Font
        ' Keeps lblName0's family and size but adds strikeout; it is applied to any ratio label
        ' that fails its check.
        FontAfterStrikeout = New Font(lblName0.Font.FontFamily, lblName0.Font.Size, FontStyle.Strikeout)

        ' Reads frmInput's combo box, so that form must still be loaded when this one opens.
        Me.Text += "（" + frmInput.ComboBox1.SelectedItem + "）"

        rect_shp(0) = rect_shp0 : rect_shp(1) = rect_shp1 : rect_shp(2) = rect_shp2 : rect_shp(3) = rect_shp3 : rect_shp(4) = rect_shp4
        rect_shp(5) = rect_shp5 : rect_shp(6) = rect_shp6 : rect_shp(7) = rect_shp7 : rect_shp(8) = rect_shp8

        For i = 0 To 8
            ' Controls are looked up by name, so designer names must match these patterns exactly.
            lblName(i) = CType(Me.Controls.Item("lblName" + i.ToString), Label)
            lblF1(i) = CType(Me.Controls.Item("lblF1_" + i.ToString), Label)
            lblF2(i) = CType(Me.Controls.Item("lblF2_" + i.ToString), Label)
            lblF3(i) = CType(Me.Controls.Item("lblF3_" + i.ToString), Label)
            lblF1F2(i) = CType(Me.Controls.Item("lblF1F2_" + i.ToString), Label)
            lblF1F3(i) = CType(Me.Controls.Item("lblF1F3_" + i.ToString), Label)
            lblPE(i) = CType(Me.Controls.Item("lblE" + i.ToString), Label)
            lblPB(i) = CType(Me.Controls.Item("lblB" + i.ToString), Label)
        Next i

        Dim mRowCount As Integer, mRow8Visible As Boolean
        mRowCount = 9
        mRow8Visible = True
        ' When g_Type is 2, only rows 0 to 7 are filled and row 8 is hidden.
        If g_Type = 2 Then
            mRowCount = 8
            mRow8Visible = False
        End If

        i = 8
        lblName(i).Visible = mRow8Visible
        lblF1(i).Visible = mRow8Visible
        lblF2(i).Visible = mRow8Visible
        lblF3(i).Visible = mRow8Visible
        lblF1F2(i).Visible = mRow8Visible
        lblF1F3(i).Visible = mRow8Visible
        lblPE(i).Visible = mRow8Visible
        lblPB(i).Visible = mRow8Visible
        rect_shp(i).Visible = mRow8Visible

        Me.Left = (Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
        Me.Top = (Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2

        For i = 0 To mRowCount - 1
            ' Each row starts as passing, and flags 3 and 4 are cleared by the ratio checks below.
            SensCheck(1, i) = True
            For j As Integer = 0 To 9
                SensCheckSub(1, i, j) = True
            Next

            lblName(i).Text = (i + 1).ToString + " " + g_SensData(g_Type).SensName(i)
            lblF1(i).Text = Format(g_F1(i), "0.0")
            lblF2(i).Text = Format(g_F2(i), "0.0")
            lblF3(i).Text = Format(g_F3(i), "0.0")
            lblF1F2(i).Text = Format(g_F1(i) / g_F2(i), "0.00")
            lblF1F3(i).Text = Format(g_F1(i) / g_F3(i), "0.00")
            lblPE(i).Text = Format(g_E(i), "0.00")
            If g_Tani = 1 Then
                ' When g_Tani is 1, the value is scaled by 9.8 and shown with one decimal, so 2.00
                ' becomes 19.6.
                lblPB(i).Text = Format(g_PB(i) * 9.8, "0.0")
            Else
                lblPB(i).Text = Format(g_PB(i), "0.00")
            End If
            ' A ratio of 0.7 or more fails: 7.0 over 10.0 gives 0.70 and fails, while 6.9 over
            ' 10.0 passes.
            If g_F1(i) / g_F2(i) >= 0.7 Then
                lblF1F2(i).Font = FontAfterStrikeout
                SensCheck(1, i) = False
                SensCheckSub(1, i, 3) = False
            End If
            If g_F1(i) / g_F3(i) >= 0.7 Then
                lblF1F3(i).Font = FontAfterStrikeout
                SensCheck(1, i) = False
                SensCheckSub(1, i, 4) = False
            End If

        Next i
        For i = 0 To mRowCount - 1
            ' The rectangle is shown only for passing rows, and a row hidden above stays hidden.
            rect_shp(i).Visible = SensCheck(1, i)
        Next i
    End Sub

    Private Sub cmdReturn_Click(sender As Object, e As EventArgs) Handles cmdReturn.Click
        Me.Close()
        frmResult1.Close()
    End Sub

    Private Sub cmdPrint_Click(sender As Object, e As EventArgs) Handles cmdPrint.Click
        Dim Prt As Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer
        Prt = New Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer

        ' The first results and the image share page one, and the second results go on page two.
        PrtResult1(Prt)
        PrtImage(Prt)
        Prt.NewPage()
        PrtResult2(Prt)

        Prt.EndDoc()
        Prt = Nothing
    End Sub

End Class
