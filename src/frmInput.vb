' Collects roll, web and sensor parameters, sketches the roll, web and sensor layout in Picture1,
' and fills nine-entry result arrays that the two result forms show. Values flow through the
' shared g_InData record: frmInput_Load seeds it and draws an annotated first sketch,
' cmdImage_Click reads the angle and L fields and redraws, and cmdResult_Click reads every field,
' validates it and runs GetP, GetZ, GetV, GetS and GetF for each index 0 to 8. Both buttons apply
' the same angle checks and paint offending inputs red. Editing an angle field or clicking a
' fulcrum button clears the red marks. Switching the fulcrum mirrors the angle entries so one
' geometry serves both sides.
Imports System.Math

Public Class frmInput
    '================================================================================
    ' Constant
    '================================================================================
    Private Const IMG_PIXEL As Integer = 300                                                'cf. 文字用_ｲﾒｰｼﾞ幅 [pixel]
    ''' <summary>
    ''' With IMG_PIXEL this sets the 300/4080 scale that conv applies, about 0.0735 pixel per twip.
    ''' </summary>
    Private Const IMG_TWIP As Integer = 4080                                                'cf. 文字用_ｲﾒｰｼﾞ幅 [twip]
    ''' <summary>
    ''' Radius in pixels of the roll circle. The circle's bounding box uses SENS_SETR (88 = 2 × 44),
    ''' so the two values must change together or the roll is drawn off-centre.
    ''' </summary>
    Private Const ROLL_R As Integer = 44                                                    'cf. ロールの半径
    ''' <summary>
    ''' Pixel length of each web strand, drawn from its start point on the roll circle along the
    ''' tangent.
    ''' </summary>
    Private Const WEB_LEN As Integer = 117                                                  'cf. ｳｪﾌﾞ(ﾛｰﾙ～測定点)の長さ
    ''' <summary>
    ''' Pixel length of the arrow shaft drawn from the roll centre between the two strands.
    ''' </summary>
    Private Const TOT_LEN As Integer = 70                                                   'cf. 下部の全体の長さ
    ''' <summary>
    ''' Length in pixels of each arrowhead barb, used by every arrow in ImageDraw.
    ''' </summary>
    Private Const ARR_LEN As Integer = 8                                                    'cf. 矢じりの長さ
    ''' <summary>
    ''' Distance in pixels along the rotated vertical axis from the origin to the sensor's top edge.
    ''' The same value also seeds β at load and is the upper speed limit for controller 0.
    ''' </summary>
    Private Const SENS_R As Integer = 80                                                    'cf.91 センサの幅
    Private Const SENS_W As Integer = 102                                                   'cf.91 センサの高さ
    Private Const SENS_H As Integer = 36                                                    'cf.91 センサの幅
    Private Const SENS_SETR As Integer = 88                                                 'cf.91 センサセット後の円の幅
    Private Const SENS_SETLEN As Integer = 29                                               'cf.91 センサセット後の座標の長さ
    Private Const SENS_BOTTOM As Integer = 235                                              'cf.91 底面の長さ
    ''' <summary>
    ''' Used as the initial α, γ and L that the first sketch is drawn with.
    ''' </summary>
    Private Const L_CONST As Integer = 20                                                   'cf.91 固定値20mmを羅針盤にかかる位置の標準とする。
    ''' <summary>
    ''' Bound applied to 20 × L before conv, so the roll never sits more than conv(400) = 29 pixels
    ''' from the origin.
    ''' </summary>
    Private Const L_MAX As Integer = 400                                                    'cf.91 ﾛｰﾙ芯位置の最大値[mm]
    Private Const CONV_100 = 7
    Private Const CONV_200 = 14
    Private Const CONV_300 = 22
    Private Const CONV_400 = 29
    Private Const CONV_500 = 36

    ''' <summary>
    ''' Converts the sketch's twips to pixels of Picture1, truncated as the CONV_ constants show:
    ''' conv(100) = 7, conv(500) = 36.
    ''' </summary>
    Private Function conv(ByVal x As Double) As Integer
        ' Fix truncates toward zero, so negative offsets lose magnitude as well: conv(-300) gives
        ' -22, not -23.
        Return Fix(x * IMG_PIXEL / IMG_TWIP)
    End Function
    '=================================================================================

    '================================================================================
    ' Variable
    '================================================================================
    Private X0 As Integer
    ''' <summary>
    ''' Picture coordinates of the sketch origin. They are set once at load and never changed, so
    ''' every redraw rotates about the same point.
    ''' </summary>
    Private Y0 As Integer
    Private init As Boolean
    Private stFastOpen As Boolean
    ''' <summary>
    ''' These control arrays are filled in frmInput_Load so that handlers can index the designer's
    ''' controls. They hold Nothing until Load has run.
    ''' </summary>
    Public opType(2) As RadioButton
    Public opFulcrum(2) As RadioButton
    Public opMethod1(2) As RadioButton
    Public opMethod2(2) As RadioButton
    Public opMethod3(2) As RadioButton
    Public opController(2) As RadioButton
    ''' <summary>
    ''' Indexes 0 to 9 map to Tfs, D, Wr, α, β, γ, L, H, Wp and V, in the order cmdResult_Click
    ''' reads them.
    ''' </summary>
    Public txtInput(10) As TextBox
    Public lblTitle(10) As Label
    ''' <summary>
    ''' lblTani(0) carries the unit of the tension entry; frmInput_Shown sets it from g_Tani.
    ''' </summary>
    Public lblTani(10) As Label
    '================================================================================

    '================================================================================
    'cf. FormLoad - 処理
    '================================================================================
    Private Sub frmInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '--------------------------------
        'cf. Init
        '--------------------------------
        Me.Text = Me.Text & " PL-0100.V-040"
        '型式:オープンカウンタ設定
        opType(0) = Me.opType0
        opType(1) = Me.opType1
        opType(2) = Me.opType2
        stFastOpen = True
        '支点:オープンカウンタ設定
        opFulcrum(0) = Me.opFulcrum0
        opFulcrum(1) = Me.opFulcrum1
        '検出方法1:オープンカウンタ設定
        opMethod1(0) = Me.opMethod10
        opMethod1(1) = Me.opMethod11
        '検出方法2:オープンカウンタ設定
        opMethod2(0) = Me.opMethod20
        opMethod2(1) = Me.opMethod21
        '検出方法3:オープンカウンタ設定
        opMethod3(0) = Me.opMethod30
        opMethod3(1) = Me.opMethod31
        'コントローラ種類:オープンカウンタ設定
        opController(0) = Me.opController0
        opController(1) = Me.opController1
        'テキスト情報.オープンカウンタ設定
        txtInput(0) = Me.txtInput0
        txtInput(1) = Me.txtInput1
        txtInput(2) = Me.txtInput2
        txtInput(3) = Me.txtInput3
        txtInput(4) = Me.txtInput4
        txtInput(5) = Me.txtInput5
        txtInput(6) = Me.txtInput6
        txtInput(7) = Me.txtInput7
        txtInput(8) = Me.txtInput8
        txtInput(9) = Me.txtInput9
        'テキスト単位.オープンカウンタ設定
        lblTitle(0) = Me.lblTitle0
        lblTitle(1) = Me.lblTitle1
        lblTitle(2) = Me.lblTitle2
        lblTitle(3) = Me.lblTitle3
        lblTitle(4) = Me.lblTitle4
        lblTitle(5) = Me.lblTitle5
        lblTitle(6) = Me.lblTitle6
        lblTitle(7) = Me.lblTitle7
        lblTitle(8) = Me.lblTitle8
        lblTitle(9) = Me.lblTitle9
        'ラベル.オープンカウンタ設定
        lblTani(0) = Me.lblTani0
        lblTani(1) = Me.lblTani1
        lblTani(2) = Me.lblTani2
        lblTani(3) = Me.lblTani3
        lblTani(4) = Me.lblTani4
        lblTani(5) = Me.lblTani5
        lblTani(6) = Me.lblTani6
        lblTani(7) = Me.lblTani7
        lblTani(8) = Me.lblTani8
        lblTani(9) = Me.lblTani9
        'データ初期化
        Call DataInit()
        'カウンタ初期設定
        opController(0).Checked = True
        ' These are the default choices: first controller, first type, right fulcrum and first
        ' detection method. The second and third method groups are disabled to match the state
        ' opMethod1_Click sets for the first method.
        opType(0).Checked = True
        opFulcrum(0).Checked = True
        ' The right fulcrum is also recorded in g_InData. Because of this, ImageDraw uses the
        ' unmirrored geometry, and a click on the already-selected right button swaps nothing.
        g_InData.fulcrum = 0
        opMethod1(0).Checked = True
        opMethod2(0).Checked = True
        opMethod3(0).Checked = True
        opMethod2(0).Enabled = False
        opMethod2(1).Enabled = False
        opMethod3(0).Enabled = False
        opMethod3(1).Enabled = False
        'テキスト初期設定
        g_InData.alpha = L_CONST
        ' These seed the values that ImageDraw(True) reads for the first sketch (α=20, β=80, γ=20,
        ' L=20). The text boxes are not filled here; the fields reach g_InData only when a button
        ' handler reads them.
        g_InData.beta = SENS_R
        g_InData.gamma = L_CONST
        g_InData.L = L_CONST
        ' The date is always formatted with the en-US culture.
        txtDate.Text = Now.ToString(My.Resources.res_date_format, System.Globalization.CultureInfo.CreateSpecificCulture("EN-US"))
        '中心点取得
        X0 = Ly.x1
        ' The origin is taken from Ly's x1 and Lx's y1 as they stand before the first ImageDraw.
        ' That call then overwrites those fields with the rotated centre-line endpoints, which is
        ' why the origin is captured first.
        Y0 = Lx.y1
        ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        ' With DropDownList the user can only pick a listed item, so the index funcGetType later
        ' returns as g_Type is always a valid row of g_SensData.
        ComboBox1.SelectedIndex = 0
        '描画
        Call ImageDraw(True)
    End Sub

    Private Sub frmInput_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    ''' <summary>
    ''' The g_Init flag makes frmInit appear only the first time this handler runs. ShowDialog
    ''' blocks, so the unit label below reflects g_Tani as it stands after that dialog closes.
    ''' </summary>
    Private Sub frmInput_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        '初期設定.
        If g_Init = False Then
            g_Init = True
            '実測の場合
            frmInit.ShowDialog()
        End If
        ' A g_Tani of 0 labels the tension in kgf; any other value labels it in N. GetP converts
        ' only the value 1 by dividing by 9.8.
        If g_Tani = 0 Then
            lblTani(0).Text = "[" & My.Resources.res_unit_kgf & "]"
        Else
            lblTani(0).Text = "[" & My.Resources.res_unit_n & "]"
        End If
    End Sub

    ''' <summary>
    ''' The angle, L and H fields go into g_InData before any check, so a rejected entry stays
    ''' stored until the next read. ImageDraw is reached only when every check passes.
    ''' </summary>
    Private Sub cmdImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImage.Click
        g_InData.alpha = Val(txtInput(3).Text)
        g_InData.beta = Val(txtInput(4).Text)
        g_InData.gamma = Val(txtInput(5).Text)
        g_InData.L = Val(txtInput(6).Text)
        g_InData.H = Val(txtInput(7).Text)
        '--------------------------------------------------------------------------------
        'cf. α/βの絶対値が180°を超えた場合
        '--------------------------------------------------------------------------------
        If g_InData.alpha > 180 Or g_InData.alpha < -180 Then
            ' Each of α and β must lie between -180 and 180 inclusive. Only the first failing
            ' angle is reported and painted red.
            MsgBox(My.Resources.res_error_001, MsgBoxStyle.Information, My.Resources.res_msg_001)
            txtInput(3).ForeColor = Color.Red
            Exit Sub
        ElseIf g_InData.beta > 180 Or g_InData.beta < -180 Then
            MsgBox(My.Resources.res_error_002, MsgBoxStyle.Information, My.Resources.res_msg_001)
            txtInput(4).ForeColor = Color.Red
            Exit Sub
        End If
        '--------------------------------------------------------------------------------
        '追 120921 start -------------------------------------------------------
        'cf. 描画する前に、α、β、γの制限に引っかかる場合は処理をしない様に修正.
        '--------------------------------------------------------------------------------
        '--------------------------------------------------------------------------------
        Dim tmp As Double = (g_InData.alpha - g_InData.beta) / 2 - g_InData.gamma
        Do While tmp >= 360 : tmp = tmp - 360 : Loop
        Do While tmp < 0 : tmp = tmp + 360 : Loop

        'cf. γ=0の場合でα-β/2>0
        If (0 < tmp And tmp < 90) Or (180 < tmp And tmp < 270) Then

            MsgBox(My.Resources.res_error_003, MsgBoxStyle.Exclamation, My.Resources.res_msg_002)
            Dim j As Integer
            For j = 0 To 1
                ' Only the fulcrum button currently checked is painted red, together with the
                ' three angle fields.
                If (opFulcrum(j).Checked = True) Then
                    opFulcrum(j).ForeColor = Color.Red
                End If
            Next j
            txtInput(3).ForeColor = Color.Red
            txtInput(4).ForeColor = Color.Red
            txtInput(5).ForeColor = Color.Red
            Exit Sub

        Else
            'cf. α+βが180のとき
            tmp = g_InData.alpha + g_InData.beta
            ' The sum is wrapped the same way and rejected only when exactly 180. Both α=100, β=80
            ' and α=-100, β=-80 (-180 wrapped to 180) fail, while a sum of 179.9 passes.
            Do While tmp >= 360 : tmp = tmp - 360 : Loop
            Do While tmp < 0 : tmp = tmp + 360 : Loop
            If tmp = 180 Then
                MsgBox(My.Resources.res_error_004, MsgBoxStyle.Exclamation, My.Resources.res_msg_003)
                txtInput(3).ForeColor = Color.Red
                txtInput(4).ForeColor = Color.Red
                Exit Sub
            End If
        End If
        ' Redraws without the annotation layer; init False adds the roll-angle arcs instead.
        Call ImageDraw(False)
        '追 120921 end - -------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Rebuilds Picture1's image from scratch on each call. Geometry lives in a frame rotated by γ
    ''' about (X0, Y0): a point d along the rotated vertical axis and s along the rotated horizontal
    ''' axis lands at (X0 + d·sinγ + s·cosγ, Y0 + d·cosγ − s·sinγ). With init True the method adds
    ''' dimension arrows, angle arcs and resource labels; with init False it adds roll-angle arcs.
    ''' The init parameter hides the field of the same name.
    ''' </summary>
    Private Sub ImageDraw(ByVal init As Boolean)
        ' Assigning the Double fields of g_InData to these Integer locals rounds them, so the
        ' sketch always uses whole degrees.
        Dim alpha As Integer                                '追120921 三角形の描写
        Dim beta As Integer                                 '追120921 三角形の描写
        Dim gamma As Integer                                '追120921 三角形の描写
        Dim L As Double                                     '追130923 L=L/Lmin*Lconstの計算手法
        Dim x As Double
        Dim xR, yR As Integer
        Dim wR, wL As Integer
        Dim fx0 As Integer
        Dim fy0 As Integer

        ' Multiplying a degree value by this factor gives radians for Sin and Cos.
        Dim a As Double = g_PI / 180                '追120921 度からradianへの変換係数

        alpha = g_InData.alpha
        beta = g_InData.beta
        gamma = g_InData.gamma
        L = g_InData.L

        '↓追120921
        Dim myPen1 As New Pen(Color.Black, 1) '太さ1の黒のペン.センタライン用ライン
        ' The dotted pen draws the centre lines through the origin and the roll. myPen2's
        ' dash-dot-dot pattern marks the rotated vertical axis only.
        myPen1.DashStyle = Drawing2D.DashStyle.Dot
        myPen1.DashPattern = New Single() {4, 4}

        Dim myPen2 As New Pen(Color.Black, 1)
        myPen2.DashStyle = Drawing2D.DashStyle.DashDotDot
        myPen2.DashPattern = New Single() {10, 6, 4, 6}


        ' The 2-pixel pen draws the sensor, roll, web and tension arrow. myPen4 is reused for the
        ' thin guide lines and is recoloured before each group.
        Dim myPen As New Pen(Color.Black, 2) '太さ2の黒のペン
        Dim myPen4 As New Pen(Color.Black, 1) '太さ1の黒のペン

        Dim MyG As Graphics
        Dim MyFont As New Font(Me.Font.FontFamily, 12)
        Dim MyBrush As New System.Drawing.SolidBrush(Color.Black)
        '描画用Graphicsオブジェクトを作成する
        With Picture1
            ' A fresh bitmap the size of Picture1 replaces the old one. The old image is disposed
            ' only after the swap, so the control never holds a disposed image.
            Dim oldImage As Image = .Image
            .Image = New Bitmap(.Width, .Height)
            If oldImage IsNot Nothing Then oldImage.Dispose()

            MyG = Graphics.FromImage(.Image)
        End With

        ' Fulcrum 0 draws with γ and L as entered. The other fulcrum negates both, so the sketch
        ' becomes a mirror image.
        If g_InData.fulcrum = 0 Then        ' cf. 右支点の場合
            ' These two segments form a cross. With γ=0, lnX1 runs from X0+22 to X0+36 at Y0+94
            ' and lnX2 from Y0+87 to Y0+101 at X0+29, giving a 14-pixel cross centred 94 below and
            ' 29 right of the origin. The cross rotates with γ.
            lnX1.x1 = X0 + 94 * Sin(gamma * a) + 22 * Cos(gamma * a)
            lnX1.y1 = Y0 + 94 * Cos(gamma * a) - 22 * Sin(gamma * a)
            lnX1.x2 = X0 + 94 * Sin(gamma * a) + 36 * Cos(gamma * a)
            lnX1.y2 = Y0 + 94 * Cos(gamma * a) - 36 * Sin(gamma * a)
            lnX2.x1 = X0 + 87 * Sin(gamma * a) + 29 * Cos(gamma * a)
            lnX2.y1 = Y0 + 87 * Cos(gamma * a) - 29 * Sin(gamma * a)
            lnX2.x2 = X0 + 101 * Sin(gamma * a) + 29 * Cos(gamma * a)
            lnX2.y2 = Y0 + 101 * Cos(gamma * a) - 29 * Sin(gamma * a)
        Else                                ' cf. 左支点の場合　
            gamma = -1 * gamma
            L = -1.0 * L                                                                    'cf.指定されたL=に対して縮尺を整合させる必要がある。
            ' The signs of the cos and sin terms flip, so the cross is centred 29 pixels to the
            ' left instead.
            lnX1.x1 = X0 + 94 * Sin(gamma * a) - 22 * Cos(gamma * a)
            lnX1.y1 = Y0 + 94 * Cos(gamma * a) + 22 * Sin(gamma * a)
            lnX1.x2 = X0 + 94 * Sin(gamma * a) - 36 * Cos(gamma * a)
            lnX1.y2 = Y0 + 94 * Cos(gamma * a) + 36 * Sin(gamma * a)
            lnX2.x1 = X0 + 87 * Sin(gamma * a) - 29 * Cos(gamma * a)
            lnX2.y1 = Y0 + 87 * Cos(gamma * a) + 29 * Sin(gamma * a)
            lnX2.x2 = X0 + 101 * Sin(gamma * a) - 29 * Cos(gamma * a)
            lnX2.y2 = Y0 + 101 * Cos(gamma * a) + 29 * Sin(gamma * a)
        End If

        ' The pen is reset to black here because later groups recolour myPen4.
        myPen4.Color = Color.Black
        MyG.DrawLine(myPen4, lnX1.x1, lnX1.y1, lnX1.x2, lnX1.y2)
        MyG.DrawLine(myPen4, lnX2.x1, lnX2.y1, lnX2.x2, lnX2.y2)

        ' The roll offset is 20 × L, clamped to ±L_MAX (400). Example: L=15 gives 300, while L=25
        ' would give 500 and is cut to 400, so every L of 20 or more draws in the same place.
        x = 20 * L
        If x > L_MAX Then
            x = L_MAX
        ElseIf x < -L_MAX Then
            x = -L_MAX
        End If

        'cf. ロールの描写とそこからセンサブルまでの描写
        xR = X0 - conv(x) * Cos(gamma * a)
        ' The roll centre sits conv(x) pixels along the negative rotated horizontal axis. Example:
        ' γ=0 and L=15 give x=300, conv(300)=22, so xR = X0−22 and yR = Y0. With the left fulcrum,
        ' L is negated, so the roll lands right of the origin.
        yR = Y0 + conv(x) * Sin(gamma * a)

        ' Roll-angle arcs appear only on redraws, never on the annotated first sketch.
        If init = False Then
            'cf. ロールから、ロールアングル位置の描写
            wL = gamma
            ' γ is wrapped into [0, 360) before it is used as an arc start angle.
            Do While wL >= 360 : wL = wL - 360 : Loop
            Do While wL < 0 : wL = wL + 360 : Loop

            myPen4.Color = Color.Aqua
            ' DrawArc measures angles clockwise from +x. Each side draws two concentric 90°
            ' quadrants of radius about 58 and 54 pixels (conv(800), conv(740)) on opposite sides
            ' of the roll. VB's Mod keeps the sign, so wL=300 gives (270−300) Mod 360 = −30, which
            ' DrawArc reads as 30° counterclockwise, the same ray as 330°.
            If g_InData.fulcrum = 0 Then
                MyG.DrawArc(myPen4, New Rectangle(xR - conv(800), yR - conv(800), conv(1600), conv(1600)), (270 - wL) Mod 360, 90)
                MyG.DrawArc(myPen4, New Rectangle(xR - conv(740), yR - conv(740), conv(1480), conv(1480)), (270 - wL) Mod 360, 90)
                MyG.DrawArc(myPen4, New Rectangle(xR - conv(800), yR - conv(800), conv(1600), conv(1600)), (90 - wL) Mod 360, 90)
                MyG.DrawArc(myPen4, New Rectangle(xR - conv(740), yR - conv(740), conv(1480), conv(1480)), (90 - wL) Mod 360, 90)
            Else
                MyG.DrawArc(myPen4, New Rectangle(xR - conv(800), yR - conv(800), conv(1600), conv(1600)), (180 - wL) Mod 360, 90)
                MyG.DrawArc(myPen4, New Rectangle(xR - conv(740), yR - conv(740), conv(1480), conv(1480)), (180 - wL) Mod 360, 90)
                MyG.DrawArc(myPen4, New Rectangle(xR - conv(800), yR - conv(800), conv(1600), conv(1600)), (0 - wL) Mod 360, 90)
                MyG.DrawArc(myPen4, New Rectangle(xR - conv(740), yR - conv(740), conv(1480), conv(1480)), (0 - wL) Mod 360, 90)
            End If
        End If
        '--------------------------------------------------------------------------------
        'cf. センサの上下位置の座標を円/半分楕円の描写とともに決める。
        '--------------------------------------------------------------------------------
        SensorHigh.x1 = X0 + (SENS_R) * Sin(gamma * a) - (SENS_W / 2) * Cos(gamma * a)
        ' The sensor box has its top edge SENS_R=80 pixels down the rotated axis and its bottom
        ' edge 80+36=116 down, and is 102 wide and centred on that axis. Example: with γ=0 the top
        ' runs from (X0−51, Y0+80) to (X0+51, Y0+80).
        SensorHigh.y1 = Y0 + (SENS_R) * Cos(gamma * a) + (SENS_W / 2) * Sin(gamma * a)
        SensorHigh.x2 = X0 + (SENS_R) * Sin(gamma * a) + (SENS_W / 2) * Cos(gamma * a)
        SensorHigh.y2 = Y0 + (SENS_R) * Cos(gamma * a) - (SENS_W / 2) * Sin(gamma * a)
        SensorLow.x1 = X0 + (SENS_R + SENS_H) * Sin(gamma * a) - (SENS_W / 2) * Cos(gamma * a)
        SensorLow.y1 = Y0 + (SENS_R + SENS_H) * Cos(gamma * a) + (SENS_W / 2) * Sin(gamma * a)
        SensorLow.x2 = X0 + (SENS_R + SENS_H) * Sin(gamma * a) + (SENS_W / 2) * Cos(gamma * a)
        SensorLow.y2 = Y0 + (SENS_R + SENS_H) * Cos(gamma * a) - (SENS_W / 2) * Sin(gamma * a)

        ' The side edges reuse the corner points of the top and bottom edges, so the box closes
        ' exactly despite rounding.
        SensorRight.x1 = SensorHigh.x2
        SensorRight.y1 = SensorHigh.y2
        SensorRight.x2 = SensorLow.x2
        SensorRight.y2 = SensorLow.y2

        SensorLeft.x1 = SensorHigh.x1
        SensorLeft.y1 = SensorHigh.y1
        SensorLeft.x2 = SensorLow.x1
        SensorLeft.y2 = SensorLow.y1

        MyG.DrawLine(myPen, SensorHigh.x1, SensorHigh.y1, SensorHigh.x2, SensorHigh.y2)
        MyG.DrawLine(myPen, SensorLow.x1, SensorLow.y1, SensorLow.x2, SensorLow.y2)
        MyG.DrawLine(myPen, SensorLeft.x1, SensorLeft.y1, SensorLeft.x2, SensorLeft.y2)
        MyG.DrawLine(myPen, SensorRight.x1, SensorRight.y1, SensorRight.x2, SensorRight.y2)

        'cf.センタライン
        Lx.x1 = X0 - conv(3000) * Cos(gamma * a)
        ' This line runs through the origin along the rotated horizontal axis, conv(3000)=220
        ' pixels each way.
        Lx.y1 = Y0 + conv(3000) * Sin(gamma * a)
        Lx.x2 = X0 + conv(3000) * Cos(gamma * a)
        Lx.y2 = Y0 - conv(3000) * Sin(gamma * a)
        'cf.センタライン2
        MyG.DrawLine(myPen1, Lx.x1, Lx.y1, Lx.x2, Lx.y2)

        ' This line runs through the origin along the rotated vertical axis, also 220 pixels each
        ' way.
        Ly.x1 = X0 - conv(3000) * Sin(gamma * a)
        Ly.y1 = Y0 - conv(3000) * Cos(gamma * a)
        Ly.x2 = X0 + conv(3000) * Sin(gamma * a)
        Ly.y2 = Y0 + conv(3000) * Cos(gamma * a)

        'cf.センタライン
        MyG.DrawLine(myPen2, Ly.x1, Ly.y1, Ly.x2, Ly.y2)
        ' This line is parallel to Ly but passes through the roll centre, so it shifts as L
        ' changes.
        Ly1.x1 = xR - conv(3000) * Sin(gamma * a)
        Ly1.y1 = yR - conv(3000) * Cos(gamma * a)
        Ly1.x2 = xR + conv(3000) * Sin(gamma * a)
        Ly1.y2 = yR + conv(3000) * Cos(gamma * a)
        'cf.センタライン2
        MyG.DrawLine(myPen1, Ly1.x1, Ly1.y1, Ly1.x2, Ly1.y2)

        '追120921end---------------------------------------------------------------------------------

        'cf. ロール描写
        'cf. ロールの表示
        Roll.x1 = xR - ROLL_R
        ' The bounding box starts ROLL_R=44 above and left of (xR, yR) and is 88 wide, so the
        ' circle is centred on the roll centre. The Roll fields keep that box.
        Roll.y1 = yR - ROLL_R
        Roll.Width = SENS_SETR
        Roll.Height = SENS_SETR
        MyG.DrawEllipse(myPen, xR - ROLL_R, yR - ROLL_R, SENS_SETR, SENS_SETR)
        'cf. ロールの中心線を表示
        lnCenter.x1 = xR
        ' This roll centre line stays screen-vertical and does not rotate with γ, unlike Ly1.
        lnCenter.y1 = yR - conv(3000)
        lnCenter.x2 = xR
        lnCenter.y2 = yR + conv(3000)
        MyG.DrawLine(myPen1, lnCenter.x1, lnCenter.y1, lnCenter.x2, lnCenter.y2)


        'cf. ウェブ計算
        If g_InData.fulcrum = 0 Then
            ' Fulcrum 0 gives α to the right strand and β to the left; the other fulcrum swaps
            ' them. These angles are not negated the way γ is above.
            wR = alpha
            wL = beta
        Else
            wR = beta
            wL = alpha
        End If
        ' The branch is chosen by the unswapped α+β, so a sum of 180 or more selects the other
        ' strand layout and an arrow that points up.
        If alpha + beta >= 180 Then
            ' Here the start points flip to the lower half of the roll. Example wR=wL=100: both
            ' strands start near y = yR+43, one about 8 pixels right and one 8 left of xR, and run
            ' outward right and left while rising about 20 pixels. The direction (sin w, cos w) is
            ' perpendicular to the radius, so each strand stays tangent.
            WebRight.x1 = xR - ROLL_R * Cos(wR * a)
            WebRight.y1 = yR + ROLL_R * Sin(wR * a)
            WebRight.x2 = WebRight.x1 + WEB_LEN * Sin(wR * a)
            WebRight.y2 = WebRight.y1 + WEB_LEN * Cos(wR * a)

            WebLeft.x1 = xR + ROLL_R * Cos(wL * a)
            WebLeft.y1 = yR + ROLL_R * Sin(wL * a)
            WebLeft.x2 = WebLeft.x1 - WEB_LEN * Sin(wL * a)
            WebLeft.y2 = WebLeft.y1 + WEB_LEN * Cos(wL * a)

            MyG.DrawLine(myPen, WebRight.x1, WebRight.y1, WebRight.x2, WebRight.y2)
            MyG.DrawLine(myPen, WebLeft.x1, WebLeft.y1, WebLeft.x2, WebLeft.y2)

            Lt.x1 = xR
            Lt.y1 = yR
            ' The shaft's angle is half the strand difference. With wR=wL it points straight up,
            ' ending at (xR, yR−70).
            Lt.x2 = xR - TOT_LEN * Sin((wR - wL) / 2 * a)
            Lt.y2 = yR - TOT_LEN * Cos((wR - wL) / 2 * a)

            Lar.x1 = Lt.x2
            Lar.y1 = Lt.y2
            Lal.x1 = Lt.x2
            Lal.y1 = Lt.y2
            ' The barbs sit 45° either side of the reversed shaft. With a zero difference they end
            ' about 5.7 pixels left and right and 5.7 below the tip, forming an upward head.
            Lar.x2 = Lt.x2 - ARR_LEN * Sin((-(wR - wL) / 2 + 45) * a)
            Lar.y2 = Lt.y2 + ARR_LEN * Cos((-(wR - wL) / 2 + 45) * a)
            Lal.x2 = Lt.x2 + ARR_LEN * Sin(((wR - wL) / 2 + 45) * a)
            Lal.y2 = Lt.y2 + ARR_LEN * Cos(((wR - wL) / 2 + 45) * a)

            MyG.DrawLine(myPen, Lt.x1, Lt.y1, Lt.x2, Lt.y2)
            MyG.DrawLine(myPen, Lar.x1, Lar.y1, Lar.x2, Lar.y2)
            MyG.DrawLine(myPen, Lal.x1, Lal.y1, Lal.x2, Lal.y2)

        Else
            ' This is the usual layout. Example wR=wL=0: the right strand starts at (xR+44, yR)
            ' and the left at (xR−44, yR), and both run 117 pixels straight down. A nonzero angle
            ' moves each start point round the circle while keeping the strand tangent.
            WebRight.x1 = xR + ROLL_R * Cos(wR * a)
            WebRight.y1 = yR - ROLL_R * Sin(wR * a)
            WebRight.x2 = WebRight.x1 + WEB_LEN * Sin(wR * a)
            WebRight.y2 = WebRight.y1 + WEB_LEN * Cos(wR * a)

            WebLeft.x1 = xR - ROLL_R * Cos(wL * a)
            WebLeft.y1 = yR - ROLL_R * Sin(wL * a)
            WebLeft.x2 = WebLeft.x1 - WEB_LEN * Sin(wL * a)
            WebLeft.y2 = WebLeft.y1 + WEB_LEN * Cos(wL * a)

            MyG.DrawLine(myPen, WebRight.x1, WebRight.y1, WebRight.x2, WebRight.y2)
            MyG.DrawLine(myPen, WebLeft.x1, WebLeft.y1, WebLeft.x2, WebLeft.y2)

            Lt.x1 = xR
            Lt.y1 = yR
            ' Here the shaft points down between the strands; with equal angles it ends at (xR,
            ' yR+70).
            Lt.x2 = xR + TOT_LEN * Sin((wR - wL) / 2 * a)
            Lt.y2 = yR + TOT_LEN * Cos((wR - wL) / 2 * a)

            Lar.x1 = Lt.x2
            Lar.y1 = Lt.y2
            Lal.x1 = Lt.x2
            Lal.y1 = Lt.y2
            ' These barbs end about 5.7 pixels above the tip, to the left and right. The whole
            ' arrow is drawn only on redraws.
            Lar.x2 = Lt.x2 - ARR_LEN * Sin(((wR - wL) / 2 + 45) * a)
            Lar.y2 = Lt.y2 - ARR_LEN * Cos(((wR - wL) / 2 + 45) * a)
            Lal.x2 = Lt.x2 + ARR_LEN * Sin((-(wR - wL) / 2 + 45) * a)
            Lal.y2 = Lt.y2 - ARR_LEN * Cos((-(wR - wL) / 2 + 45) * a)

            If init = False Then
                MyG.DrawLine(myPen, Lt.x1, Lt.y1, Lt.x2, Lt.y2)
                MyG.DrawLine(myPen, Lar.x1, Lar.y1, Lar.x2, Lar.y2)
                MyG.DrawLine(myPen, Lal.x1, Lal.y1, Lal.x2, Lal.y2)
            End If

        End If
        '--------------------------------------------------------------------------------
        '初期イメージを選択後の描画
        '--------------------------------------------------------------------------------
        If init = True Then
            '--------------------------------
            'cf. センサの下座標一致.
            '--------------------------------
            MyG.DrawLine(myPen4, X0 - conv(3000), SensorLow.y1, X0 + conv(3000), SensorLow.y1)

            ' The annotation layer for the first sketch starts here. A horizontal guide runs
            ' across the sensor's bottom edge, and fx0/fy0 hold an offset of conv(1000)=73 pixels
            ' along the rotated up axis for the l dimension line, which runs from the origin level
            ' to the roll level.
            fx0 = conv(1000) * Sin(gamma * a)
            fy0 = conv(1000) * Cos(gamma * a)
            'cf. f.l の計測長さ表示

            MyG.DrawLine(myPen4, X0 - fx0, Y0 - fy0, xR - fx0, yR - fy0)
            ' Barb angles of 45±γ keep each barb at 45° to a line rotated by γ.
            x = (45 + gamma) * a
            MyG.DrawLine(myPen4, xR - fx0, yR - fy0, CInt(xR - fx0 + ARR_LEN * Cos(x)), CInt(yR - fy0 - ARR_LEN * Sin(x)))
            x = (45 - gamma) * a
            MyG.DrawLine(myPen4, xR - fx0, yR - fy0, CInt(xR - fx0 + ARR_LEN * Cos(x)), CInt(yR - fy0 + ARR_LEN * Sin(x)))
            MyG.DrawString("+l", MyFont, MyBrush, CInt(xR - conv(1200) * Sin(gamma * a) + conv(SENS_R)), CInt(yR - conv(1000) * Cos(gamma * a) - conv(L_MAX)))

            'cf. f.h センサの上座標一致.
            MyG.DrawLine(myPen4, SensorHigh.x2, SensorHigh.y2, CSng(SensorHigh.x2 + 8 * 100 * Cos(gamma * a)), CSng(SensorHigh.y2 - 8 * 100 * Sin(gamma * a)))
            ' The h dimension starts conv(800)=58 pixels along the rotated horizontal axis from
            ' the origin and runs 80 pixels down the rotated vertical axis. This matches the
            ' sensor top's distance, since SENS_R is 80.
            fx0 = X0 + conv(800) * Cos(gamma * a)
            fy0 = Y0 - conv(800) * Sin(gamma * a)
            'cf. f.h の計測長さ表示
            MyG.DrawLine(myPen4, fx0, fy0, CInt(fx0 + 80 * Sin(gamma * a)), CInt(fy0 + 80 * Cos(gamma * a)))
            x = (45 + gamma) * a
            MyG.DrawLine(myPen4, fx0, fy0, CInt(fx0 + ARR_LEN * Sin(x)), CInt(fy0 + ARR_LEN * Cos(x)))
            x = (45 - gamma) * a
            MyG.DrawLine(myPen4, fx0, fy0, CInt(fx0 - ARR_LEN * Sin(x)), CInt(fy0 + ARR_LEN * Cos(x)))
            ' The label sits conv(880)=64 pixels along the rotated horizontal axis and 40 down
            ' from the origin.
            MyG.DrawString("+h", MyFont, MyBrush, CInt(X0 + conv(11 * 80) * Cos(gamma * a) + 40 * Sin(gamma * a)), CInt(Y0 - conv(11 * 80) * Sin(gamma * a) + 40 * Cos(gamma * a)))

            'cf. c.アングルγの表示
            myPen4.Color = Color.Blue
            ' This arc has radius conv(780)=57 around the roll and sweeps 70° from 20°. Its
            ' arrowhead and label use fixed pixel positions, (175, 183) and (147, 208), which come
            ' from conv constants only and so stay put whatever γ or L are.
            MyG.DrawArc(myPen4, New Rectangle(xR - conv(390 * 2), yR - conv(390 * 2), conv(390 * 4), conv(390 * 4)), 20, 70)
            fx0 = conv(2390) : fy0 = conv(2490)
            x = 15 * a
            MyG.DrawLine(myPen4, fx0, fy0, CInt(fx0 + ARR_LEN * Sin(x)), CInt(fy0 + ARR_LEN * Cos(x)))
            x = 55 * a
            MyG.DrawLine(myPen4, fx0, fy0, CInt(fx0 - ARR_LEN * Sin(x)), CInt(fy0 + ARR_LEN * Cos(x)))
            MyG.DrawString(My.Resources.res_unit_a, MyFont, MyBrush, conv(2 * 1000), conv(2 * 1000 + 840))

            'cf. b.アングルαを表示
            myPen4.Color = Color.Lime
            ' This arc is the same circle, sweeping 125° from 90° to 215°. Its arrowhead sits at
            ' the fixed point (77, 125) and its label at (51, 205).
            MyG.DrawArc(myPen4, New Rectangle(xR - conv(390 * 2), yR - conv(390 * 2), conv(390 * 4), conv(390 * 4)), 90, 125)
            fx0 = conv(1050) : fy0 = conv(1700)
            x = 15 * a
            MyG.DrawLine(myPen4, fx0, fy0, CInt(fx0 + ARR_LEN * Sin(x)), CInt(fy0 + ARR_LEN * Cos(x)))
            x = 65 * a
            MyG.DrawLine(myPen4, fx0, fy0, CInt(fx0 - ARR_LEN * Sin(x)), CInt(fy0 + ARR_LEN * Cos(x)))
            MyG.DrawString(My.Resources.res_unit_b, MyFont, MyBrush, conv(1 * 700), conv(1 * 2800 + 0))

            'cf. r.ロール径を表示
            myPen4.Color = Color.Red
            ' The arc is placed relative to the sensor's lower-left corner: its box is offset
            ' conv(420)=30 right and conv(500)=36 up, with side conv(600)=44, and it spans −25° to
            ' 40°. The arrowhead is 76 pixels along the rotated horizontal axis from that corner.
            MyG.DrawArc(myPen4, New Rectangle(SensorLow.x1 + conv(420), SensorLow.y1 - conv(500), conv(600), conv(600)), -25, 65)
            fx0 = SensorLow.x1 + conv(1040) * Cos(gamma * a)
            fy0 = SensorLow.y1 - conv(940) * Sin(gamma * a)
            x = (40 + gamma) * a
            MyG.DrawLine(myPen4, fx0, fy0, CInt(fx0 + ARR_LEN * Sin(x)), CInt(fy0 + ARR_LEN * Cos(x)))
            x = (45 - gamma) * a
            MyG.DrawLine(myPen4, fx0, fy0, CInt(fx0 - ARR_LEN * Sin(x)), CInt(fy0 + ARR_LEN * Cos(x)))
            MyG.DrawString(My.Resources.res_unit_r, MyFont, MyBrush, SensorLow.x1 + conv(1100), SensorLow.y1 - conv(IMG_PIXEL))

            'cf. v.ウェブを表示
            fx0 = WebRight.x2 + conv(500) * Sin(alpha * a)
            ' This arrow extends the right strand's end conv(500)=36 pixels in direction α. The
            ' label is placed at the tip of the second barb.
            fy0 = WebRight.y2 + conv(500) * Cos(alpha * a)
            myPen4.Color = Color.Black
            MyG.DrawLine(myPen4, WebRight.x2, WebRight.y2, fx0, fy0)
            x = 55 * a
            MyG.DrawLine(myPen4, fx0, fy0, CInt(fx0 - ARR_LEN * Sin(x)), CInt(fy0 - ARR_LEN * Cos(x)))

            x = 25 * a
            MyG.DrawLine(myPen4, fx0, fy0, CInt(fx0 + ARR_LEN * Sin(x)), CInt(fy0 - ARR_LEN * Cos(x)))
            MyG.DrawString(My.Resources.res_unit_v, MyFont, MyBrush, CInt(fx0 + ARR_LEN * Sin(x)), CInt(fy0 - ARR_LEN * Cos(x)))

        End If
        '追120921end---------------------------------------------------------------------------------
        '追 120921start -------------------------------------------------------
        '描画に使用した要素を後片付けする
        '--------------------------------------------------------------------------------
        myPen1.Dispose()
        ' The pens, brush, font and Graphics are freed on every call; the bitmap stays owned by
        ' Picture1 until the next call replaces it.
        myPen.Dispose()
        myPen4.Dispose()
        myPen2.Dispose()
        MyBrush.Dispose()
        MyFont.Dispose()
        MyG.Dispose()
        '追 120921end---------------------------------------------------------------------------------

    End Sub

    Private Function funcGetType() As Integer
        ' The combo index doubles as the row of g_SensData used by every calculation.
        funcGetType = ComboBox1.SelectedIndex
    End Function

    Private Sub cmdResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResult.Click
        Dim I As Integer
        '型式取得
        g_Type = funcGetType()
        '検出方法取得
        If opMethod1(0).Checked Then
            ' Method codes run 0 to 4. Code 0 means the first option. Otherwise the second group
            ' gives 1 or 3, and the third group's second button adds 1. Example: opMethod2(1) with
            ' opMethod3(1) gives 4. GetP doubles its forces for 3 and 4; GetS skips its halving
            ' for 2 and 4.
            g_InData.method = 0
        Else
            If opMethod2(0).Checked Then
                g_InData.method = 1
            Else
                g_InData.method = 3
            End If
            If opMethod3(1).Checked Then g_InData.method = g_InData.method + 1
        End If
        '入力情報設定
        g_InData.Tfs = Val(txtInput(0).Text)
        ' Val reads leading numeric text; empty or non-numeric text yields 0, which the checks
        ' below reject for Tfs, D and Wr.
        g_InData.D = Val(txtInput(1).Text)
        g_InData.Wr = Val(txtInput(2).Text)
        g_InData.alpha = Val(txtInput(3).Text)
        g_InData.beta = Val(txtInput(4).Text)
        g_InData.gamma = Val(txtInput(5).Text)
        g_InData.L = Val(txtInput(6).Text)
        g_InData.H = Val(txtInput(7).Text)
        g_InData.Wp = Val(txtInput(8).Text)
        g_InData.V = Val(txtInput(9).Text)
        '--------------------------------------------------------------------------------
        'cf. ロール重量[Wr]/テンション[FS]/ロール径[D]/ラインスピード[V]の条件チェック.
        '--------------------------------------------------------------------------------
        If g_InData.Wr = 0 Or g_InData.Tfs = 0 Or g_InData.D = 0 Then
            ' GetF divides by Wr and by D, so both must be nonzero before the loop.
            MsgBox(My.Resources.res_error_005 & Environment.NewLine & _
                   My.Resources.res_error_006, MsgBoxStyle.Information, My.Resources.res_msg_001)
            Exit Sub
        End If
        '--------------------------------------------------------------------------------
        'cf. ロール重量[Wr]/テンション[FS]/ロール径[D]/ラインスピード[V]の条件チェック.
        '--------------------------------------------------------------------------------
        If g_InData.Wr < 0 Or g_InData.Tfs < 0 Or g_InData.D < 0 Or g_InData.V < 0 Then
            ' V is tested only for sign; a zero V passes and leads GetF to set eccentricity and F1
            ' to 0.
            MsgBox(My.Resources.res_error_007 & Environment.NewLine & _
                   My.Resources.res_error_008, MsgBoxStyle.Information, My.Resources.res_msg_004)
            Exit Sub
        End If
        '--------------------------------------------------------------------------------
        'cf. α/βの絶対値が180°を超えた場合
        '--------------------------------------------------------------------------------
        If g_InData.alpha > 180 Or g_InData.alpha < -180 Then
            ' These checks are the same ones cmdImage_Click makes, repeated because results can be
            ' requested without a redraw.
            MsgBox(My.Resources.res_error_001, MsgBoxStyle.Information, My.Resources.res_msg_001)
            txtInput(3).ForeColor = Color.Red
            Exit Sub
        ElseIf g_InData.beta > 180 Or g_InData.beta < -180 Then
            MsgBox(My.Resources.res_error_002, MsgBoxStyle.Information, My.Resources.res_msg_001)
            txtInput(4).ForeColor = Color.Red
            Exit Sub
        End If
        '--------------------------------------------------------------------------------
        Dim tmp As Double = (g_InData.alpha - g_InData.beta) / 2 - g_InData.gamma                       '追130923
        Do While tmp >= 360 : tmp = tmp - 360 : Loop
        Do While tmp < 0 : tmp = tmp + 360 : Loop

        'cf. γ=0の場合でα-β/2>0
        If (0 < tmp And tmp < 90) Or (180 < tmp And tmp < 270) Then

            MsgBox(My.Resources.res_error_003, MsgBoxStyle.Exclamation, My.Resources.res_msg_002)
            Dim j As Integer
            For j = 0 To 1
                If (opFulcrum(j).Checked = True) Then
                    opFulcrum(j).ForeColor = Color.Red
                End If
            Next j
            txtInput(3).ForeColor = Color.Red
            txtInput(4).ForeColor = Color.Red
            txtInput(5).ForeColor = Color.Red
            Exit Sub

        Else
            'cf. α+βが180のとき
            tmp = g_InData.alpha + g_InData.beta
            Do While tmp >= 360 : tmp = tmp - 360 : Loop
            Do While tmp < 0 : tmp = tmp + 360 : Loop
            If tmp = 180 Then
                MsgBox(My.Resources.res_error_004, MsgBoxStyle.Exclamation, My.Resources.res_msg_003)
                txtInput(3).ForeColor = Color.Red
                txtInput(4).ForeColor = Color.Red
                Exit Sub
            End If
        End If
        '--------------------------------------------------------------------------------
        '計算実行
        '--------------------------------------------------------------------------------
        For I = 0 To 8
            'cf. ｆs 算定
            GetP(I)
            'cf. f.s 算定
            GetZ(I)
            'cf. 'f.v算定
            GetV(I)
            'cf. ラインスピード算定
            GetS(I)
            ' For each index, GetP writes g_Ft and g_Fr, which GetZ and GetV read, and GetS reads
            ' GetV's g_Vt; that is why the calls come in this order. GetF uses only inputs and
            ' sensor data.
            GetF(I)
        Next I

        '--------------------------------------------------------------------------------
        '結果画面を先ずは閉じてから開く。したがって現在開いているウィンドウを閉じる作業をする。
        '--------------------------------------------------------------------------------
        If frmResult2.Visible = True Then frmResult2.Close()
        ' Visible result forms are closed first. Closing a default instance disposes it, so the
        ' Show calls below create new windows built from the fresh arrays.
        If frmResult1.Visible = True Then frmResult1.Close()
        '--------------------------------------------------------------------------------
        'cf. 新しい結果を選定後に表示する。
        '--------------------------------------------------------------------------------
        frmResult2.Show()
        ' frmResult1 is shown after frmResult2.
        frmResult1.Show()

    End Sub

    Private Sub cmdExplanation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExplanation.Click
        'cf. ヘルプ画面
        frmExplanation.Show()
    End Sub

    ''' <summary>
    ''' Computes, for table index i, the tension part g_Ft and the roll-weight part g_Fr of the
    ''' load, and their sum g_P.
    ''' </summary>
    Private Sub GetP(ByVal i As Integer)
        Dim alpha As Integer                                                                    '追120921 f.sの計算.α
        Dim beta As Integer                                                                     '追120921 f.sの計算.β
        Dim gamma As Integer                                                                    '追120921 f.sの計算.Γ
        Dim Tfs As Double
        Dim wr As Double
        Dim rc As Double
        Dim yc As Double
        Dim FT As Double
        Dim FR As Double
        Dim PI180 As Double
        '--------------------------------------------------------------------------------
        'cf. Tfsの単位が.Kgf or .Nである判断をする。.Kgf (209%も以下と同様) 追090901
        '--------------------------------------------------------------------------------
        PI180 = g_PI / 180
        Tfs = g_InData.Tfs
        ' A g_Tani of 1 means the tension was entered in N, so it is converted to kgf: 98 N
        ' becomes 10.
        If g_Tani = 1 Then Tfs = Tfs / 9.8
        '--------------------------------------------------------------------------------
        'cf. f.tとf.rとf.sについての構造上の関係から、ζ=γ-α、η=－γ-β、及び(γ-α)>>0=360+(γ-α)を逆に(γ-α)-360=γ-αとする-----
        'cf. f.tとf.rとf.sについての構造上の関係から、ζ=γ-α、η=－γ-β、及び(γ-α)<<0=(γ-α)+360を逆に(γ-α)+360=γ-αとする-----
        '--------------------------------------------------------------------------------
        alpha = g_InData.alpha - g_InData.gamma
        beta = g_InData.beta + g_InData.gamma
        gamma = g_InData.gamma
        '--------------------------------------------------------------------------------
        'cf. ｗr+wpの算定
        '--------------------------------------------------------------------------------
        If g_InData.method = 0 Then
            ' Method 0 counts Wp twice, every other method once; the resulting weight is also kept
            ' in g_Wrf.
            wr = g_InData.Wr + 2 * g_InData.Wp
        Else
            wr = g_InData.Wr + g_InData.Wp
        End If
        g_Wrf = wr
        '--------------------------------------------------------------------------------
        'cf. a/c単位の置き換え
        '--------------------------------------------------------------------------------
        rc = g_SensData(g_Type).a(i)
        ' rc comes from the sensor table's a entry and yc is its c entry plus H. With every angle
        ' 0, FT = (rc+L)/rc and FR = (rc+L)/(2·rc); for example rc=50, L=20 give FT=1.4 and
        ' FR=0.7.
        yc = g_SensData(g_Type).c(i) + g_InData.H
        '--------------------------------------------------------------------------------
        'cf. f.tとf.rの算定
        '--------------------------------------------------------------------------------
        'cf. f.t
        FT = 1 / (2 * rc) * ((rc + g_InData.L) * Cos(alpha * PI180) - yc * Sin(alpha * PI180) + (rc + g_InData.L) * Cos(beta * PI180) + yc * Sin(beta * PI180))
        'cf. f.r
        FR = 1 / (2 * rc) * ((rc + g_InData.L) * Cos(gamma * PI180) + yc * Sin(gamma * PI180))
        '--------------------------------------------------------------------------------
        'cf. f.tの算定
        '--------------------------------------------------------------------------------
        'cf. a) MB-3020A(C2) or MB-3020AⅡ(AH2)の場合
        If g_InData.method = 0 _
        Or g_InData.method = 1 _
        Or g_InData.method = 2 Then
            'cf. f.t
            g_Ft(i) = FT * Tfs
            'cf. f.r
            g_Fr(i) = FR * wr
        Else
            ' Methods 3 and 4 double both parts, so FT=1.4 with Tfs=10 gives g_Ft=28 instead of
            ' 14.
            g_Ft(i) = 2 * FT * Tfs
            g_Fr(i) = 2 * FR * wr
        End If
        g_P(i) = g_Ft(i) + g_Fr(i)
    End Sub

    ''' <summary>
    ''' Zt and Zr are Ft and Fr scaled by rs/k2. Example: rs=2, k2=4, Ft=10 gives Zt=5. A k2 of 0
    ''' gives Infinity.
    ''' </summary>
    Private Sub GetZ(ByVal i As Integer)              'cf. f.s 算定

        Dim k2 As Double
        Dim rs As Double
        ' g_Zs is the sum of g_Zt and g_Zr, so GetP must already have filled g_Ft and g_Fr for the
        ' same i.
        k2 = g_SensData(g_Type).k2(i)
        rs = g_SensData(g_Type).rs(i)
        'f.t
        g_Zt(i) = rs / k2 * g_Ft(i)
        'f.r
        g_Zr(i) = rs / k2 * g_Fr(i)
        'f.s
        g_Zs(i) = g_Zt(i) + g_Zr(i)

    End Sub

    ''' <summary>
    ''' Vt = DT·r·Ft/k1 and Vr likewise from Fr. Example: DT=2, r=3, Ft=10, k1=6 give Vt=10.
    ''' </summary>
    Private Sub GetV(ByVal i As Integer)              'cf. f.v 算定
        Dim k1 As Double
        Dim r As Double
        Dim DT As Double
        k1 = g_SensData(g_Type).k1(i)
        r = g_SensData(g_Type).r(i)
        DT = g_SensData(g_Type).DT(i)
        'f.t
        g_Vt(i) = DT * r * g_Ft(i) / k1
        'f.r
        g_Vr(i) = DT * r * g_Fr(i) / k1

    End Sub

    Private Sub GetS(ByVal i As Integer)              'cf. ラインスピード算定
        If g_InData.method = 0 _
        Or g_InData.method = 1 _
        Or g_InData.method = 3 Then
            ' This gives 5000/Vt for methods 0, 1 and 3, and 10000/Vt for 2 and 4. Vt=50 gives 100
            ' or 200; a zero Vt gives Infinity.
            g_S(i) = 10 / (2 * g_Vt(i) * 0.001)
        Else
            g_S(i) = 10 / (g_Vt(i) * 0.001)
        End If
    End Sub

    Private Sub GetF(ByVal i As Integer)
        Dim rc As Double
        Dim yc As Double
        Dim k2 As Double
        rc = g_SensData(g_Type).a(i)
        yc = g_SensData(g_Type).c(i) + g_InData.H
        ' F1 = V/(60·π·D·0.001), the same for every i; V=60 and D=1000 give 1/π ≈ 0.318.
        k2 = g_SensData(g_Type).k2(i)

        'cf. 周波数 [1/s]日
        g_F1(i) = g_InData.V / (60 * g_PI * g_InData.D * 0.001)

        'cf. 固有周波数　単位　有次元　[1/s]=[Hz]
        Dim fN As Double
        ' fN = √(9800·k2·rc² / (Wr·((rc+L)² + yc²))) / (2π). Wr is nonzero here because
        ' cmdResult_Click rejects 0, and a negative radicand yields NaN.
        fN = Sqrt((9800 * k2 * (rc ^ 2)) / (g_InData.Wr * ((rc + g_InData.L) ^ 2 + yc ^ 2))) / (2 * g_PI)


        'cf. 3次 [mm] 4次 [mm]
        g_F2(i) = Sqrt(2) * fN
        ' F2 and F3 are √2 and √3 times fN.
        g_F3(i) = Sqrt(3) * fN

        'cf. 偏心率 [-]
        If g_InData.V = 0 Then
            ' A zero V gives eccentricity 0 instead of a division by zero. Otherwise E = 10·π·D/V,
            ' so D=100 and V=1000 give π.
            g_E(i) = 0
        Else
            g_E(i) = g_PI * g_InData.D * 10000 / (g_InData.V * 1000)
        End If

        ' PB = Wr·E·(2π·F1)²·√((rc+L)² + yc²) / (19600000·rc). With V=0, both E and F1 are 0, so
        ' PB is 0.
        g_PB(i) = g_InData.Wr * g_E(i) * (2 * g_PI * g_F1(i)) ^ 2 * Sqrt((rc + g_InData.L) ^ 2 + (yc) ^ 2) / (19600000 * rc)

    End Sub

    ''' <summary>
    ''' Clears every red mark, then, only when the fulcrum actually changes, swaps the α and β texts
    ''' and negates γ. Example: right fulcrum with α=30, β=10, γ=5 becomes left fulcrum with α=10,
    ''' β=30, γ=−5.
    ''' </summary>
    Private Sub opFulcrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opFulcrum0.Click, opFulcrum1.Click
        Dim buf As String
        Dim i As Integer
        Dim newFulcrum As Integer
        For i = 3 To 5
            txtInput(i).ForeColor = Color.Black
        Next i
        For i = 0 To 1
            opFulcrum(i).ForeColor = Color.Black
        Next i
        If sender.Equals(Me.opFulcrum0) Then
            newFulcrum = 0
        Else
            newFulcrum = 1
        End If
        If g_InData.fulcrum = newFulcrum Then
            'changeFulcrumの場合は何もしない.
        Else
            buf = txtInput(3).Text
            txtInput(3).Text = txtInput(4).Text
            txtInput(4).Text = buf
            ' An empty γ stays empty; any other text is replaced by its negated Val result.
            If (txtInput(5).Text <> "") Then
                txtInput(5).Text = -1 * Val(txtInput(5).Text)
            End If
        End If
        ' Storing the new fulcrum after the swap makes a repeat click on the same button a no-op.
        g_InData.fulcrum = newFulcrum
    End Sub

    ''' <summary>
    ''' The first method option disables both dependent groups, since cmdResult_Click ignores them
    ''' for method 0; the second option enables them.
    ''' </summary>
    Private Sub opMethod1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opMethod10.Click, opMethod11.Click
        If sender.Equals(Me.opMethod1(0)) Then
            Me.opMethod2(0).Enabled = False
            Me.opMethod2(1).Enabled = False
            Me.opMethod3(0).Enabled = False
            Me.opMethod3(1).Enabled = False
        Else
            Me.opMethod2(0).Enabled = True
            Me.opMethod2(1).Enabled = True
            Me.opMethod3(0).Enabled = True
            Me.opMethod3(1).Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' This handler fires for user edits and also for the text swap in opFulcrum_Click. Either way
    ''' it clears the red marks left by the validation in both buttons.
    ''' </summary>
    Private Sub txtInput_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInput4.TextChanged, txtInput3.TextChanged, txtInput5.TextChanged

        If (sender.Equals(Me.txtInput(3)) Or sender.Equals(Me.txtInput(4)) Or sender.Equals(Me.txtInput(5))) Then
            Dim i As Integer
            For i = 3 To 5
                txtInput(i).ForeColor = Color.Black
            Next i
            For i = 0 To 1
                opFulcrum(i).ForeColor = Color.Black
            Next i
        End If

    End Sub

    Private Sub opMethod2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opMethod21.Click, opMethod20.Click

    End Sub

    Private Sub opMethod3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opMethod31.Click, opMethod30.Click

    End Sub

    Private Sub opController_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opController0.CheckedChanged, opController1.CheckedChanged
        ' CheckedChanged fires for the button being cleared as well as the one being set; this
        ' test lets only the newly checked button act, once per switch. Controller 1 allows speeds
        ' 7 to 100, controller 0 allows 6 to 80, and both cap Vr at 500.
        If CType(sender, RadioButton).Checked = True Then
            If Me.opController(1).Checked = True Then
                g_Limit_Vr_Max = 500
                g_Limit_S_Min = 7
                g_Limit_S_Max = 100
                g_InData.controller = 1
            Else
                g_Limit_Vr_Max = 500
                g_Limit_S_Min = 6
                g_Limit_S_Max = SENS_R
                g_InData.controller = 0
            End If
        End If
    End Sub

    Private Sub opType0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opType0.CheckedChanged

    End Sub

    Private Sub frmInput_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub
End Class
