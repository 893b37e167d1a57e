Imports System.IO
Imports System.Threading

''' <summary>
''' One test for each job of the program, run through its own forms.
''' </summary>
Public Class JobTests

    ' Shows the input window with g_Init False, so that Shown opens the unit dialog, and answers it.
    Private Shared Function StartAnswering(ByVal answer As Func(Of frmInit, Button), ByRef dialogTitle As String) As frmInput
        g_Init = False
        Lx.y1 = 150
        Ly.x1 = 150
        Dim title As String = Nothing
        ' A Windows Forms timer raises Tick on the UI thread through the message loop, so the
        ' dialog is answered on the thread that shows it. Polling every 50 ms covers the delay
        ' before the dialog appears.
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim d As frmInit = Application.OpenForms.OfType(Of frmInit)().FirstOrDefault()
                                   If d IsNot Nothing AndAlso d.Visible Then
                                       ' The timer is stopped before the click, so a later tick
                                       ' cannot find the same dialog and click it twice. The title
                                       ' is read before the click, while the dialog is still open.
                                       timer.Stop()
                                       title = d.Text
                                       answer(d).PerformClick()
                                   End If
                               End Sub
        timer.Start()
        ' The default instance from My.Forms is the one the program's own code refers to, so the
        ' returned form carries whatever state the program set on it.
        Dim f As frmInput = ZenviVo.My.MyProject.Forms.frmInput
        f.Show()
        ' Pumps messages for at most 200 rounds of 20 ms sleep each, about four seconds. It stops
        ' early once a title was seen and no frmInit is left visible. If the dialog never shows,
        ' title stays Nothing and the caller's assertion on it fails.
        For i As Integer = 1 To 200
            Application.DoEvents()
            If title IsNot Nothing AndAlso Not Application.OpenForms.OfType(Of frmInit)().Any(Function(d) d.Visible) Then Exit For
            Thread.Sleep(20)
        Next
        ' Disposing the timer keeps it from ticking into later tests.
        timer.Dispose()
        dialogTitle = title
        Return f
    End Function

    <Fact>
    Public Sub Start_OpensInputWindowWithSketchAndUnitDialog()
        Ui.Run(Sub()
                   Dim dialogTitle As String = Nothing
                   Dim f As frmInput = StartAnswering(Function(d) d.cmdSel1, dialogTitle)
                   ' The dialog title and the window caption are fixed strings. The date is
                   ' formatted under the invariant culture so that '/' is not replaced by a local
                   ' date separator.
                   Assert.Equal("単位設定", dialogTitle)
                   Assert.Equal("MBテンションセンサ選定 PL-0100.V-040", f.Text)
                   Assert.Equal(Now.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture), f.txtDate.Text)
                   Assert.Equal(300, f.Picture1.Image.Width)
                   ' The sensor's upper edge is drawn SENS_R (80) from the centre of Picture1 along γ (20°).
                   Dim g As Double = 20 * Math.PI / 180
                   ' With precision 0 both sides are rounded to whole pixels, so the midpoint of
                   ' the edge must lie near (150 + 80·sin 20°, 150 + 80·cos 20°), about (177.4,
                   ' 225.2).
                   Assert.Equal(150, (SensorHigh.x1 + SensorHigh.x2) / 2 - 80 * Math.Sin(g), 0)
                   Assert.Equal(150, (SensorHigh.y1 + SensorHigh.y2) / 2 - 80 * Math.Cos(g), 0)
               End Sub)
    End Sub

    <Fact>
    Public Sub UnitChoice_NSetsTaniAndLabel()
        Ui.Run(Sub()
                   Dim dialogTitle As String = Nothing
                   Dim f As frmInput = StartAnswering(Function(d) d.cmdSel2, dialogTitle)
                   ' cmdSel2 chooses newtons: g_Tani becomes 1 and the unit label shows [N].
                   Assert.Equal(1, g_Tani)
                   Assert.Equal("[N]", f.lblTani0.Text)
                   ' g_Tani is shared state, so it is set back to 0 for the tests that follow.
                   g_Tani = 0
               End Sub)
    End Sub

    <Fact>
    Public Sub SketchUpdate_ReadsGeometryAndRedraws()
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.OpenInput()
                   Ui.Fill(f, Ui.Example)
                   ' Field 5 carries γ and field 6 carries L, as the asserts on g_InData below
                   ' show.
                   f.txtInput(5).Text = "0"
                   f.txtInput(6).Text = "10"
                   Dim before As Image = f.Picture1.Image
                   ' Ui.Dismiss clicks the button and returns the title of the message it had to
                   ' close, or an empty string when none appeared, so "" means the input passed.
                   Assert.Equal("", Ui.Dismiss(f.cmdImage))
                   Assert.Equal(0, g_InData.gamma)
                   Assert.Equal(10, g_InData.L)
                   ' A new Image object on Picture1 shows that the sketch was drawn again rather
                   ' than left as it was.
                   Assert.NotSame(before, f.Picture1.Image)
                   ' With γ = 0 the sensor's upper edge is level, SENS_R below the centre.
                   Assert.Equal(230, SensorHigh.y1, 0)
                   ' Both ends at 150 + 80 = 230 make the edge level.
                   Assert.Equal(230, SensorHigh.y2, 0)
               End Sub)
    End Sub

    <Fact>
    Public Sub OptionHandling_FulcrumMethodAndController()
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.OpenInput()
                   Ui.Fill(f, Ui.Example)
                   ' Choosing fulcrum 1 fills α, β and γ with 80, 20 and −20.
                   f.opFulcrum1.PerformClick()
                   Assert.Equal(1, g_InData.fulcrum)
                   Assert.Equal("80", f.txtInput(3).Text)
                   Assert.Equal("20", f.txtInput(4).Text)
                   Assert.Equal("-20", f.txtInput(5).Text)

                   ' opMethod11 enables opMethod20 and opMethod31, and opMethod10 disables them
                   ' again.
                   f.opMethod11.PerformClick()
                   Assert.True(f.opMethod20.Enabled And f.opMethod31.Enabled)
                   f.opMethod10.PerformClick()
                   Assert.False(f.opMethod20.Enabled Or f.opMethod31.Enabled)

                   ' Setting Checked is enough, since the limits follow the change of check.
                   ' Controller 1 gives an S range of 7 to 100 and controller 0 a range of 6 to
                   ' 80, with Vr at most 500 in both.
                   f.opController1.Checked = True
                   Assert.Equal({500.0, 7.0, 100.0, 1.0}, {g_Limit_Vr_Max, g_Limit_S_Min, g_Limit_S_Max, g_InData.controller})
                   f.opController0.Checked = True
                   Assert.Equal({500.0, 6.0, 80.0, 0.0}, {g_Limit_Vr_Max, g_Limit_S_Min, g_Limit_S_Max, g_InData.controller})
               End Sub)
    End Sub

    <Fact>
    Public Sub Selection_ComputesEverySensorOfEachTypeAndOpensResults()
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.OpenInput()
                   Ui.Fill(f, Ui.Example)
                   ' Each of the three types is selected through ComboBox1 and computed anew.
                   ' Every result array of that run must hold only finite numbers, with no NaN or
                   ' infinity.
                   For t As Integer = 0 To 2
                       f.ComboBox1.SelectedIndex = t
                       Assert.Equal("", Ui.Dismiss(f.cmdResult))
                       Assert.Equal(t, g_Type)
                       For Each values As Double() In {g_Ft, g_Fr, g_P, g_Zt, g_Zr, g_Zs, g_Vt, g_Vr, g_S, g_F1, g_F2, g_F3, g_E, g_PB}
                           Assert.All(values, Sub(v) Assert.False(Double.IsNaN(v) OrElse Double.IsInfinity(v)))
                       Next
                       ' Both result forms must be open after each selection.
                       Assert.True(ZenviVo.My.MyProject.Forms.frmResult1.Visible And ZenviVo.My.MyProject.Forms.frmResult2.Visible)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ResultScreen1_ShowsValuesChecksAndFrames()
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.SelectExample()
                   Dim r As frmResult1 = ZenviVo.My.MyProject.Forms.frmResult1
                   ' frmResult1's Load appends the selected sensor type in full-width brackets to
                   ' its caption, which gives this title for type 0.
                   Assert.Equal("選定結果1（標準型）", r.Text)
                   Assert.Equal("1 MB05B", r.lblName0.Text)
                   Assert.Equal(Format(g_P(0), "0.0"), r.lblP_0.Text)
                   ' Vt is stored in mV and shown in V with three decimals.
                   Assert.Equal(Format(g_Vt(4) / 1000, "0.000"), r.lblVt_4.Text)
                   ' MB05B: P above its rated load of 5 kgf; MB100B passes every check.
                   Assert.True(r.lblName0.Font.Strikeout)
                   ' Column 2 of screen 1 is the P check, whose struck-out cell is the sensor's
                   ' name.
                   Assert.False(SensCheckSub(0, 0, 2))
                   Assert.False(r.rect_shp0.Visible)
                   Assert.True(SensCheck(0, 4))
                   Assert.True(r.rect_shp4.Visible)
                   Assert.False(r.lblName4.Font.Strikeout)
                   ' TM310/340: the longer S range "7 ≦ S ≦ 100" stays inside the form, right of Vr's.
                   f.opController1.Checked = True
                   ' Running the selection again with controller 1 rebuilds the results, so
                   ' frmResult1 is read again from My.Forms.
                   Ui.Dismiss(f.cmdResult)
                   r = ZenviVo.My.MyProject.Forms.frmResult1
                   ' lblLimitS ends with g_Limit_S_Max, which is 100 for controller 1.
                   Assert.EndsWith("100", r.lblLimitS.Text)
                   ' The S range must start right of the Vr range and end inside the client area.
                   Assert.True(r.lblLimitS.Left > r.lblLimitVr.Right And r.lblLimitS.Right <= r.ClientSize.Width)
               End Sub)
    End Sub

    <Fact>
    Public Sub ResultScreen2_ChecksRatiosAndReturnClosesBoth()
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.SelectExample()
                   Dim r1 As frmResult1 = ZenviVo.My.MyProject.Forms.frmResult1
                   Dim r2 As frmResult2 = ZenviVo.My.MyProject.Forms.frmResult2
                   ' Screen 2 shows F1/F2 with two decimals.
                   Assert.Equal(Format(g_F1(0) / g_F2(0), "0.00"), r2.lblF1F2_0.Text)
                   ' MB05B: F1/F2 = 1.07 fails; MB20B passes both ratios.
                   Assert.True(r2.lblF1F2_0.Font.Strikeout)
                   ' The first index 1 of SensCheckSub selects screen 2, and column 3 is F1/F2.
                   Assert.False(SensCheckSub(1, 0, 3))
                   Assert.False(r2.rect_shp0.Visible)
                   Assert.True(r2.rect_shp2.Visible)
                   ' Return closes both result forms, which is seen here as both being disposed.
                   r2.cmdReturn.PerformClick()
                   Assert.True(r1.IsDisposed And r2.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub Print_WritesTwoPages()
        ' A unique temporary folder per run, named with a hyphen-free GUID, keeps pages from other
        ' runs out of the count.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "zenvivo-print-" & Guid.NewGuid().ToString("N"))
        ' Printer.EndDoc writes its pages into the folder this variable names.
        Environment.SetEnvironmentVariable("PRINTER_OUTPUT_DIR", folder)
        Try
            Ui.Run(Sub()
                       Dim f As frmInput = Ui.OpenInput()
                       Ui.Fill(f, Ui.Example)
                       Ui.Dismiss(f.cmdResult)
                       Assert.Equal("", Ui.Dismiss(ZenviVo.My.MyProject.Forms.frmResult2.cmdPrint))
                   End Sub)
            ' EndDoc names the files <time>_page<n>.png, so sorting by name puts page 1 first.
            Dim pages As String() = Directory.GetFiles(folder, "*.png").OrderBy(Function(p) p).ToArray()
            Assert.Equal(2, pages.Length)
            Using page As New Bitmap(pages(0))
                ' A4 at 300 dpi: 11906 twips × 300 / 1440 ≈ 2480.4, which rounds to 2480, and
                ' 16838 twips gives ≈ 3507.9, which rounds to 3508.
                Assert.Equal(New Size(2480, 3508), page.Size)
            End Using
        Finally
            ' The variable and the folder are removed even when an assertion fails.
            Environment.SetEnvironmentVariable("PRINTER_OUTPUT_DIR", Nothing)
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub Explanations_EachButtonShowsItsDocumentAndReturnClosesBoth()
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.OpenInput()
                   f.cmdExplanation.PerformClick()
                   Dim menu As frmExplanation = ZenviVo.My.MyProject.Forms.frmExplanation
                   ' The five buttons and the captions they should give the viewer are listed in
                   ' the same order.
                   Dim buttons As Button() = {menu.cmdExplain1, menu.cmdExplain2, menu.cmdExplain3, menu.cmdExplain4, menu.cmdExplain5}
                   Dim titles As String() = {"概要", "本プログラムの使用法", "各画面の説明", "モデル例", "テンションセンサ詳細表"}
                   Dim viewer As frmExSub = ZenviVo.My.MyProject.Forms.frmExSub
                   For i As Integer = 0 To 4
                       buttons(i).PerformClick()
                       Assert.True(viewer.Visible)
                       Assert.Equal(titles(i), viewer.Text)
                       ' frmExSub.Show sets the caption to the document's file name without its
                       ' extension. NFKC turns full-width digits into ASCII ones, so a document
                       ' that starts with a full-width number still matches i + 1.
                       Assert.StartsWith((i + 1).ToString(), viewer.txtDocument.Text.Normalize(Text.NormalizationForm.FormKC))
                   Next
                   ' Return on the menu closes the viewer as well.
                   menu.cmdReturn.PerformClick()
                   Assert.True(menu.IsDisposed And viewer.IsDisposed)
               End Sub)
    End Sub

End Class
