Imports Microsoft.VisualBasic.PowerPacks

Public Class frmResult1
    Private lblTani(9) As Label, lblName(9) As Label, lblFt(9) As Label, lblFr(9) As Label, lblP(9) As Label, lblZt(9) As Label, lblZr(9) As Label, lblZs(9) As Label, lblVt(9) As Label, lblVr(9) As Label, lblS(9) As Label
    Private rect_shp(9) As RectangleShape

    ''' <summary>
    ''' The Zr/Zs limit of types 0, 1 and 2, which the note res_check_003 prints.
    ''' </summary>
    Private ReadOnly ZrLimit() As Double = {0.65, 0.7, 0.8}

    Private FontAfterStrikeout As Font

    Private Sub frmResult1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer
        FontAfterStrikeout = New Font(lblName0.Font.FontFamily, lblName0.Font.Size, FontStyle.Strikeout)

        Me.Text += "（" + frmInput.ComboBox1.SelectedItem + "）"

        rect_shp(0) = rect_shp0 : rect_shp(1) = rect_shp1 : rect_shp(2) = rect_shp2 : rect_shp(3) = rect_shp3 : rect_shp(4) = rect_shp4
        rect_shp(5) = rect_shp5 : rect_shp(6) = rect_shp6 : rect_shp(7) = rect_shp7 : rect_shp(8) = rect_shp8

        For i = 0 To 8
            lblTani(i) = CType(Me.Controls.Item("lblTani" + i.ToString), Label)
            lblName(i) = CType(Me.Controls.Item("lblName" + i.ToString), Label)
            lblFt(i) = CType(Me.Controls.Item("lblFt_" + i.ToString), Label)
            lblFr(i) = CType(Me.Controls.Item("lblFr_" + i.ToString), Label)
            lblP(i) = CType(Me.Controls.Item("lblP_" + i.ToString), Label)
            lblZt(i) = CType(Me.Controls.Item("lblZt_" + i.ToString), Label)
            lblZr(i) = CType(Me.Controls.Item("lblZr_" + i.ToString), Label)
            lblZs(i) = CType(Me.Controls.Item("lblZs_" + i.ToString), Label)
            lblVt(i) = CType(Me.Controls.Item("lblVt_" + i.ToString), Label)
            lblVr(i) = CType(Me.Controls.Item("lblVr_" + i.ToString), Label)
            lblS(i) = CType(Me.Controls.Item("lblS_" + i.ToString), Label)
        Next i

        Dim mRowCount As Integer, mRow8Visible As Boolean
        mRowCount = 9
        mRow8Visible = True
        ' Type 2 has only eight sensors, so row 8 is hidden and left out of both loops.
        If g_Type = 2 Then
            mRowCount = 8
            mRow8Visible = False
        End If

        i = 8
        For Each lbl As Label In New Label() {lblName(i), lblFt(i), lblFr(i), lblP(i), lblZt(i), lblZr(i), lblZs(i), lblVt(i), lblVr(i), lblS(i)}
            lbl.Visible = mRow8Visible
        Next
        rect_shp(i).Visible = mRow8Visible

        ' Shown at the top of the screen, above frmResult2, which is centred.
        Me.Left = (Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
        Me.Top = 0

        ' Loads are stored in kgf; with g_Tani = 1 they are shown in N, × 9.8.
        Dim mTani As Double = 1
        If g_Tani = 1 Then
            mTani = 9.8
            For i = 0 To 2
                lblTani(i).Text = "[" & My.Resources.res_unit_n & "]"
            Next i
        End If

        lblLimitZr.Text = My.Resources.res_check_003 & " " & ZrLimit(g_Type)
        lblLimitVr.Text = My.Resources.res_check_001 & Format(g_Limit_Vr_Max / 1000, "0.000")
        lblLimitS.Text = Format(g_Limit_S_Min, "0") & My.Resources.res_check_002 & Format(g_Limit_S_Max, "0")

        For i = 0 To mRowCount - 1
            ' All checks are reset to pass before the tests, so any single failed check clears the
            ' row.
            SensCheck(0, i) = True
            For j As Integer = 0 To 9
                SensCheckSub(0, i, j) = True
            Next

            lblName(i).Text = (i + 1).ToString + " " + g_SensData(g_Type).SensName(i)
            lblFt(i).Text = Format(g_Ft(i) * mTani, "0.0")
            lblFr(i).Text = Format(g_Fr(i) * mTani, "0.0")
            lblP(i).Text = Format(g_P(i) * mTani, "0.0")
            lblZt(i).Text = Format(g_Zt(i), "0.00")
            lblZr(i).Text = Format(g_Zr(i), "0.00")
            lblZs(i).Text = Format(g_Zs(i), "0.00")
            ' Voltages are stored in mV and shown in V.
            lblVt(i).Text = Format(g_Vt(i) / 1000, "0.000")
            lblVr(i).Text = Format(g_Vr(i) / 1000, "0.000")
            lblS(i).Text = Format(g_S(i), "0.0")

            ' The rated load is halved for method 3.
            Dim rf_value As Double = g_SensData(g_Type).rf(i)
            If g_InData.method = 3 Then rf_value = rf_value / 2

            ' The index of SensCheckSub is the column that PrtResult1 crosses out.
            CheckCell(i, 0, lblFt(i), g_Ft(i) <= 0)
            CheckCell(i, 2, lblName(i), g_P(i) > rf_value)
            CheckCell(i, 4, lblZr(i), g_Zr(i) / g_Zs(i) >= ZrLimit(g_Type))
            CheckCell(i, 5, lblZs(i), g_Zs(i) <= 0)
            CheckCell(i, 7, lblVr(i), g_Vr(i) > g_Limit_Vr_Max)
            CheckCell(i, 8, lblS(i), g_S(i) < g_Limit_S_Min Or g_S(i) > g_Limit_S_Max)
        Next i
        ' The red frame shows only for rows that passed every check.
        For i = 0 To mRowCount - 1
            rect_shp(i).Visible = SensCheck(0, i)
        Next i
    End Sub

    ''' <summary>
    ''' A failed check strikes out its cell and clears the row.
    ''' </summary>
    Private Sub CheckCell(ByVal i As Integer, ByVal k As Integer, ByVal lbl As Label, ByVal failed As Boolean)
        If failed Then
            lbl.Font = FontAfterStrikeout
            SensCheck(0, i) = False
            SensCheckSub(0, i, k) = False
        End If
    End Sub

End Class
