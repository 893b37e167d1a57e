''' <summary>
''' The checks, branches and display rules that the jobs rest on.
''' </summary>
Public Class RuleTests

    ''' <summary>
    ''' Each row gives α, β and γ for fields 3 to 5, the title of the expected message, and the
    ''' digits of the fields that must turn red.
    ''' </summary>
    <Theory>
    <InlineData("181", "80", "20", "入力値エラー", "3")>
    <InlineData("20", "-181", "20", "入力値エラー", "4")>
    <InlineData("100", "20", "0", "取付角エラー", "345")>
    <InlineData("90", "90", "0", "ラップ角エラー", "34")>
    Public Sub ImageCheck_RejectsAnglesAndMarksFields(alpha As String, beta As String, gamma As String, title As String, red As String)
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.OpenInput()
                   ' The example fills every field first, so each row changes only the three
                   ' angles and any error comes from them.
                   Ui.Fill(f, Ui.Example)
                   f.txtInput(3).Text = alpha
                   f.txtInput(4).Text = beta
                   f.txtInput(5).Text = gamma
                   Assert.Equal(title, Ui.Dismiss(f.cmdImage))
                   For i As Integer = 3 To 5
                       ' A field must be red exactly when its digit is in the list. For example,
                       ' "34" for α = β = 90 marks α and β but leaves γ black.
                       Assert.Equal(red.Contains(i.ToString()), f.txtInput(i).ForeColor = Color.Red)
                   Next
                   ' Any edit of α, β or γ clears the marks.
                   f.txtInput(5).Text = "21"
                   ' β is checked after an edit of γ, so the clearing is shown to reach fields
                   ' other than the one edited. The second and fourth rows had β red.
                   Assert.Equal(Color.Black, f.txtInput(4).ForeColor)
               End Sub)
    End Sub

    ''' <summary>
    ''' Each row puts one bad value into one field and names the message that the selection must
    ''' show.
    ''' </summary>
    <Theory>
    <InlineData(2, "0", "入力値エラー")>
    <InlineData(9, "-1", "負の値エラー")>
    <InlineData(3, "181", "入力値エラー")>
    <InlineData(5, "-60", "取付角エラー")>
    <InlineData(4, "160", "ラップ角エラー")>
    Public Sub SelectionCheck_RejectsBeforeComputing(field As Integer, value As String, title As String)
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.OpenInput()
                   Ui.Fill(f, Ui.Example)
                   f.txtInput(field).Text = value
                   ' g_Ft(0) is set to a value the computation would replace. Finding it unchanged
                   ' proves the check stopped the run before any result was computed.
                   g_Ft(0) = -1
                   Assert.Equal(title, Ui.Dismiss(f.cmdResult))
                   Assert.Equal(-1, g_Ft(0))
                   ' No result screen opens after a rejected selection.
                   Assert.False(ZenviVo.My.MyProject.Forms.frmResult1.Visible)
               End Sub)
    End Sub

    ' Runs 選定 on the example with the detection method chosen by the three option groups.
    Private Shared Sub SelectWith(ByVal f As frmInput, ByVal method1 As RadioButton, ByVal method2 As RadioButton, ByVal method3 As RadioButton)
        ' The first group is clicked so that its handler enables or disables the other two groups
        ' before they are set; the other two groups only need Checked.
        method1.PerformClick()
        method2.Checked = True
        method3.Checked = True
        Ui.Dismiss(f.cmdResult)
    End Sub

    <Fact>
    Public Sub GetPAndGetS_FollowTheDetectionMethod()
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.OpenInput()
                   Ui.Fill(f, Ui.Example)
                   ' Method codes follow the options: 10/20/30 gives 0, 11/20/30 gives 1, 11/20/31
                   ' gives 2, 11/21/30 gives 3, and 11/21/31 gives 4.
                   SelectWith(f, f.opMethod10, f.opMethod20, f.opMethod30)
                   Assert.Equal(0, g_InData.method)
                   Dim ft0 As Double = g_Ft(0), fr0 As Double = g_Fr(0)
                   SelectWith(f, f.opMethod11, f.opMethod20, f.opMethod30)
                   Assert.Equal(1, g_InData.method)
                   ' Methods 0 to 2 take the tension once; method 0 counts the bearing weight twice.
                   Assert.Equal(ft0, g_Ft(0), 9)
                   ' Fr of method 1 is Fr of method 0 times (10 + 2) / (10 + 4) = 12/14 ≈ 0.857.
                   Assert.Equal(fr0 * (10 + 2) / (10 + 2 * 2), g_Fr(0), 9)
                   Dim ft1 As Double = g_Ft(0), fr1 As Double = g_Fr(0)
                   ' S × Vt stays 5000 for methods 1 and 3 and doubles to 10000 for methods 2 and
                   ' 4, the two chosen with opMethod31.
                   Assert.Equal(5000, g_S(0) * g_Vt(0), 6)
                   SelectWith(f, f.opMethod11, f.opMethod20, f.opMethod31)
                   Assert.Equal(2, g_InData.method)
                   Assert.Equal(10000, g_S(0) * g_Vt(0), 6)
                   SelectWith(f, f.opMethod11, f.opMethod21, f.opMethod30)
                   Assert.Equal(3, g_InData.method)
                   ' Methods 3 and 4 double both loads.
                   Assert.Equal(2 * ft1, g_Ft(0), 9)
                   Assert.Equal(2 * fr1, g_Fr(0), 9)
                   Assert.Equal(5000, g_S(0) * g_Vt(0), 6)
                   SelectWith(f, f.opMethod11, f.opMethod21, f.opMethod31)
                   Assert.Equal(4, g_InData.method)
                   Assert.Equal(10000, g_S(0) * g_Vt(0), 6)
               End Sub)
    End Sub

    <Fact>
    Public Sub SensorType_SelectsTableAndHidesRowNineForType2()
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.SelectExample()
                   ' Type 2 takes its sensors from another table, so Ft of the first sensor
                   ' changes.
                   Dim ft As Double = g_Ft(0)
                   f.ComboBox1.SelectedIndex = 2
                   Ui.Dismiss(f.cmdResult)
                   Assert.NotEqual(ft, g_Ft(0))
                   Dim r1 As frmResult1 = ZenviVo.My.MyProject.Forms.frmResult1
                   Dim r2 As frmResult2 = ZenviVo.My.MyProject.Forms.frmResult2
                   Assert.Equal("1 " & g_SensData(2).SensName(0), r1.lblName0.Text)
                   ' With eight sensors, the ninth row and its frame are hidden on both screens,
                   ' while the row at index 7 stays shown.
                   Assert.False(r1.lblName8.Visible Or r1.rect_shp8.Visible Or r2.lblName8.Visible Or r2.rect_shp8.Visible)
                   Assert.True(r1.lblName7.Visible And r2.lblName7.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub UnitN_TensionInNewtonsAndLoadsShownInNewtons()
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.SelectExample()
                   Dim ft As Double = g_Ft(0)
                   g_Tani = 1
                   ' With g_Tani = 1, the tension in field 0 is read in newtons.
                   f.txtInput(0).Text = "196"
                   Ui.Dismiss(f.cmdResult)
                   ' 196 N is 20 kgf, so the stored load is the same.
                   Assert.Equal(ft, g_Ft(0), 9)
                   Dim r1 As frmResult1 = ZenviVo.My.MyProject.Forms.frmResult1
                   Assert.Equal("[N]", r1.lblTani0.Text)
                   ' Loads are stored in kgf and shown ×9.8 on both result screens.
                   Assert.Equal(Format(g_Ft(0) * 9.8, "0.0"), r1.lblFt_0.Text)
                   Assert.Equal(Format(g_PB(0) * 9.8, "0.0"), ZenviVo.My.MyProject.Forms.frmResult2.lblB0.Text)
                   ' g_Tani is reset for later tests.
                   g_Tani = 0
               End Sub)
    End Sub

    ' Sets one row of results that passes every check of result screen 1.
    Private Shared Sub PassingRow(ByVal i As Integer)
        ' Each value clears its check with room to spare: Ft and Zs are above 0, Zr/Zs = 0.1/0.3 ≈
        ' 0.33, Vr is 100 against a maximum of 500, and S is 10, between 6 and 80.
        g_Ft(i) = 1.5 : g_Fr(i) = 0.5 : g_P(i) = 2
        g_Zt(i) = 0.2 : g_Zr(i) = 0.1 : g_Zs(i) = 0.3
        g_Vt(i) = 400 : g_Vr(i) = 100 : g_S(i) = 10
    End Sub

    <Fact>
    Public Sub ResultScreen1_EachCheckStrikesItsCellAndClearsTheFrame()
        Ui.Run(Sub()
                   ' DataInit runs and the globals are then set directly, so frmResult1 reads only
                   ' these values and no input form is involved.
                   DataInit()
                   g_Type = 0
                   g_InData.method = 3
                   g_Limit_Vr_Max = 500 : g_Limit_S_Min = 6 : g_Limit_S_Max = 80
                   For i As Integer = 0 To 8
                       PassingRow(i)
                   Next
                   g_P(0) = 2.6                                 ' above rf / 2 = 2.5 for method 3
                   g_Ft(1) = 0                                  ' Ft ≤ 0
                   g_Zr(3) = 0.65 : g_Zs(3) = 1                 ' Zr/Zs at the limit of type 0
                   ' Zr/Zs is −1/0, negative infinity, which stays below 0.65, so only the Zs
                   ' check fails on this row.
                   g_Zs(4) = 0 : g_Zr(4) = -1                   ' Zs ≤ 0
                   g_Vr(5) = 500.1                              ' above g_Limit_Vr_Max
                   g_S(6) = 5.9                                 ' below g_Limit_S_Min
                   g_S(7) = 80.1                                ' above g_Limit_S_Max
                   g_Vr(8) = 500 : g_S(8) = 80                  ' at the limits, which pass
                   Dim r As frmResult1 = ZenviVo.My.MyProject.Forms.frmResult1
                   ' Show runs Load, which resets the checks and evaluates every row.
                   r.Show()
                   ' failed(i) is the one column expected to fail in row i, or −1 when none does;
                   ' cells(i) is the label that should be struck out.
                   Dim failed As Integer() = {2, 0, -1, 4, 5, 7, 8, 8, -1}
                   Dim cells As Label() = {r.lblName0, r.lblFt_1, Nothing, r.lblZr_3, r.lblZs_4, r.lblVr_5, r.lblS_6, r.lblS_7, Nothing}
                   Dim frames As PowerPacks.RectangleShape() = {r.rect_shp0, r.rect_shp1, r.rect_shp2, r.rect_shp3, r.rect_shp4, r.rect_shp5, r.rect_shp6, r.rect_shp7, r.rect_shp8}
                   For i As Integer = 0 To 8
                       For k As Integer = 0 To 9
                           ' Every other column must stay true, including those that CheckCell
                           ' never sets and that only the reset before the checks touches.
                           Assert.Equal(k <> failed(i), SensCheckSub(0, i, k))
                       Next
                       Assert.Equal(failed(i) = -1, SensCheck(0, i))
                       ' The frame follows SensCheck and is shown only for a row without any
                       ' failure.
                       Assert.Equal(failed(i) = -1, frames(i).Visible)
                       If cells(i) IsNot Nothing Then Assert.True(cells(i).Font.Strikeout)
                   Next
                   ' At exactly 500 and 80 the strict comparisons > and < let row 8 pass.
                   Assert.False(r.lblS_8.Font.Strikeout Or r.lblVr_8.Font.Strikeout)
               End Sub)
    End Sub

    <Fact>
    Public Sub ResultScreen2_RatioOfExactly07Fails()
        Ui.Run(Sub()
                   DataInit()
                   g_Type = 0
                   ' Every row starts with F1/F2 = F1/F3 = 7/20 = 0.35.
                   For i As Integer = 0 To 8
                       g_F1(i) = 7 : g_F2(i) = 20 : g_F3(i) = 20
                   Next
                   g_F2(1) = 10                                 ' F1/F2 = 0.7
                   g_F3(2) = 10.1                               ' F1/F3 just below 0.7
                   Dim r As frmResult2 = ZenviVo.My.MyProject.Forms.frmResult2
                   r.Show()
                   ' Row 1, at exactly 0.7, fails column 3 (F1/F2), is struck out and loses its
                   ' frame. Row 2, at 7/10.1 ≈ 0.693, passes both ratios.
                   Assert.False(SensCheckSub(1, 1, 3))
                   Assert.True(r.lblF1F2_1.Font.Strikeout)
                   Assert.False(r.rect_shp1.Visible)
                   Assert.True(SensCheck(1, 2))
                   Assert.True(r.rect_shp2.Visible)
               End Sub)
    End Sub

End Class
