Option Explicit On
Imports System.Text.Encoding

''' <summary>
''' Forms share this state; g_Tani stays 0 (Kgf) unless set.
''' </summary>
Module modHeader

    '表示するファイル名設定用
    Public g_FileName As String

    '荷重単位選択用 0:Kgf, 1:N
    Public g_Tani As Integer

    '入力データ
    Public Structure InputData
        Public alpha As Double
        Public beta As Double
        Public gamma As Double
        Public L As Double
        Public H As Double
        Public Tfs As Double
        Public D As Double
        Public Wr As Double
        Public Wp As Double
        Public V As Double
        Public method As Integer
        Public fulcrum As Integer
        Public controller As Integer
    End Structure

    'センサデータ (型式ごと、センサ 0..8)
    Public Structure SensorData
        Public SensName() As String
        Public a() As Double
        Public c() As Double
        Public k1() As Double
        Public k2() As Double
        Public r() As Double
        Public rs() As Double
        Public DT() As Double
        Public rf() As Double
    End Structure

    'イメージの線分の座標
    Public Structure LinePos
        Public x1 As Single
        Public y1 As Single
        Public x2 As Single
        Public y2 As Single
    End Structure

    'イメージのロールの位置と大きさ
    Public Structure RollPos
        Public x1 As Single
        Public y1 As Single
        Public Width As Single
        Public Height As Single
    End Structure

    Public g_InData As InputData
    Public g_SensData(2) As SensorData
    Public g_Type As Integer
    Public g_PI As Double = Math.PI
    Public g_Init As Boolean
    Public g_Wrf As Double

    'コントローラによる許容範囲
    Public g_Limit_Vr_Max As Double
    Public g_Limit_S_Min As Double
    Public g_Limit_S_Max As Double

    '計算結果 (センサ 0..8)
    Public g_Ft(8) As Double, g_Fr(8) As Double, g_P(8) As Double
    Public g_Zt(8) As Double, g_Zr(8) As Double, g_Zs(8) As Double
    Public g_Vt(8) As Double, g_Vr(8) As Double, g_S(8) As Double
    Public g_F1(8) As Double, g_F2(8) As Double, g_F3(8) As Double
    Public g_E(8) As Double, g_PB(8) As Double

    '判定 (画面 0:選定結果1, 1:選定結果2; センサ 0..8; 項目 0..9)
    Public SensCheck(1, 8) As Boolean
    Public SensCheckSub(1, 8, 9) As Boolean

    ''' <summary>
    ''' The sketch's lines. The centre lines Lx and Ly start through the centre of Picture1
    ''' (150, 150), which frmInput_Load takes as the sketch's centre.
    ''' </summary>
    Public Lx As New LinePos With {.x1 = 0, .y1 = 150, .x2 = 300, .y2 = 150}
    Public Ly As New LinePos With {.x1 = 150, .y1 = 0, .x2 = 150, .y2 = 300}
    Public Ly1 As LinePos, lnX1 As LinePos, lnX2 As LinePos, lnCenter As LinePos
    Public SensorHigh As LinePos, SensorLow As LinePos, SensorLeft As LinePos, SensorRight As LinePos
    Public WebRight As LinePos, WebLeft As LinePos, Lt As LinePos, Lar As LinePos, Lal As LinePos
    Public Roll As RollPos

    ''' <summary>
    ''' Fills the sensor tables of the three types of ComboBox1. These values are placeholders, not
    ''' the products' data: a and c in mm, k1 and k2 the spring constants, r, rs and DT factors, rf
    ''' the rated load in kgf.
    ''' </summary>
    Public Sub DataInit()
        '標準型
        With g_SensData(0)
            .SensName = New String() {"MB05B", "MB10B", "MB20B", "MB50B", "MB100B", "MB200B", "MB500B", "MB1KB", "MB2KB"}
            .a = New Double() {40, 40, 45, 50, 55, 60, 70, 80, 90}
            .c = New Double() {25, 25, 28, 30, 33, 36, 42, 48, 55}
            .k1 = New Double() {5, 10, 20, 50, 100, 200, 500, 1000, 2000}
            .k2 = New Double() {25, 50, 100, 250, 500, 1000, 2500, 5000, 10000}
            .r = New Double() {2000, 2000, 2000, 2000, 2000, 2000, 2000, 2000, 2000}
            .rs = New Double() {1, 1, 1.02, 1.02, 1.05, 1.05, 1.08, 1.08, 1.1}
            .DT = New Double() {1, 1, 1, 1, 1, 1, 1, 1, 1}
            .rf = New Double() {5, 10, 20, 50, 100, 200, 500, 1000, 2000}
        End With
        '防爆型旧製品
        With g_SensData(1)
            .SensName = New String() {"MB05E", "MB10E", "MB20E", "MB50E", "MB100E", "MB200E", "MB500E", "MB1KE", "MB2KE"}
            .a = New Double() {45, 45, 50, 55, 60, 65, 75, 85, 95}
            .c = New Double() {30, 30, 33, 35, 38, 41, 47, 53, 60}
            .k1 = New Double() {5, 10, 20, 50, 100, 200, 500, 1000, 2000}
            .k2 = New Double() {25, 50, 100, 250, 500, 1000, 2500, 5000, 10000}
            .r = New Double() {1800, 1800, 1800, 1800, 1800, 1800, 1800, 1800, 1800}
            .rs = New Double() {1, 1, 1.02, 1.02, 1.05, 1.05, 1.08, 1.08, 1.1}
            .DT = New Double() {1.1, 1.1, 1.1, 1.1, 1.1, 1.1, 1.1, 1.1, 1.1}
            .rf = New Double() {5, 10, 20, 50, 100, 200, 500, 1000, 2000}
        End With
        '防爆型現行品
        ' Eight sensors: slot 8 is not shown, and repeats the figures of the eighth so that the
        ' computation over slots 0 to 8 stays finite.
        With g_SensData(2)
            .SensName = New String() {"MB10EA", "MB20EA", "MB50EA", "MB100EA", "MB200EA", "MB500EA", "MB1KEA", "MB2KEA", ""}
            .a = New Double() {42, 47, 52, 57, 62, 72, 82, 92, 92}
            .c = New Double() {27, 30, 32, 35, 38, 44, 50, 57, 57}
            .k1 = New Double() {10, 20, 50, 100, 200, 500, 1000, 2000, 2000}
            .k2 = New Double() {50, 100, 250, 500, 1000, 2500, 5000, 10000, 10000}
            .r = New Double() {2200, 2200, 2200, 2200, 2200, 2200, 2200, 2200, 2200}
            .rs = New Double() {1, 1.02, 1.02, 1.05, 1.05, 1.08, 1.08, 1.1, 1.1}
            .DT = New Double() {1.05, 1.05, 1.05, 1.05, 1.05, 1.05, 1.05, 1.05, 1.05}
            .rf = New Double() {10, 20, 50, 100, 200, 500, 1000, 2000, 2000}
        End With
    End Sub

End Module
