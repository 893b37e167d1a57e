<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResult1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResult1))
        Me.lblHead0 = New System.Windows.Forms.Label()
        Me.lblGroup0 = New System.Windows.Forms.Label()
        Me.lblGroup1 = New System.Windows.Forms.Label()
        Me.lblGroup2 = New System.Windows.Forms.Label()
        Me.lblHead1 = New System.Windows.Forms.Label()
        Me.lblHead2 = New System.Windows.Forms.Label()
        Me.lblHead3 = New System.Windows.Forms.Label()
        Me.lblHead4 = New System.Windows.Forms.Label()
        Me.lblHead5 = New System.Windows.Forms.Label()
        Me.lblHead6 = New System.Windows.Forms.Label()
        Me.lblHead7 = New System.Windows.Forms.Label()
        Me.lblHead8 = New System.Windows.Forms.Label()
        Me.lblHead9 = New System.Windows.Forms.Label()
        Me.lblTani0 = New System.Windows.Forms.Label()
        Me.lblTani1 = New System.Windows.Forms.Label()
        Me.lblTani2 = New System.Windows.Forms.Label()
        Me.lblTani3 = New System.Windows.Forms.Label()
        Me.lblTani4 = New System.Windows.Forms.Label()
        Me.lblTani5 = New System.Windows.Forms.Label()
        Me.lblTani6 = New System.Windows.Forms.Label()
        Me.lblTani7 = New System.Windows.Forms.Label()
        Me.lblTani8 = New System.Windows.Forms.Label()
        Me.lblName0 = New System.Windows.Forms.Label()
        Me.lblFt_0 = New System.Windows.Forms.Label()
        Me.lblFr_0 = New System.Windows.Forms.Label()
        Me.lblP_0 = New System.Windows.Forms.Label()
        Me.lblZt_0 = New System.Windows.Forms.Label()
        Me.lblZr_0 = New System.Windows.Forms.Label()
        Me.lblZs_0 = New System.Windows.Forms.Label()
        Me.lblVt_0 = New System.Windows.Forms.Label()
        Me.lblVr_0 = New System.Windows.Forms.Label()
        Me.lblS_0 = New System.Windows.Forms.Label()
        Me.lblName1 = New System.Windows.Forms.Label()
        Me.lblFt_1 = New System.Windows.Forms.Label()
        Me.lblFr_1 = New System.Windows.Forms.Label()
        Me.lblP_1 = New System.Windows.Forms.Label()
        Me.lblZt_1 = New System.Windows.Forms.Label()
        Me.lblZr_1 = New System.Windows.Forms.Label()
        Me.lblZs_1 = New System.Windows.Forms.Label()
        Me.lblVt_1 = New System.Windows.Forms.Label()
        Me.lblVr_1 = New System.Windows.Forms.Label()
        Me.lblS_1 = New System.Windows.Forms.Label()
        Me.lblName2 = New System.Windows.Forms.Label()
        Me.lblFt_2 = New System.Windows.Forms.Label()
        Me.lblFr_2 = New System.Windows.Forms.Label()
        Me.lblP_2 = New System.Windows.Forms.Label()
        Me.lblZt_2 = New System.Windows.Forms.Label()
        Me.lblZr_2 = New System.Windows.Forms.Label()
        Me.lblZs_2 = New System.Windows.Forms.Label()
        Me.lblVt_2 = New System.Windows.Forms.Label()
        Me.lblVr_2 = New System.Windows.Forms.Label()
        Me.lblS_2 = New System.Windows.Forms.Label()
        Me.lblName3 = New System.Windows.Forms.Label()
        Me.lblFt_3 = New System.Windows.Forms.Label()
        Me.lblFr_3 = New System.Windows.Forms.Label()
        Me.lblP_3 = New System.Windows.Forms.Label()
        Me.lblZt_3 = New System.Windows.Forms.Label()
        Me.lblZr_3 = New System.Windows.Forms.Label()
        Me.lblZs_3 = New System.Windows.Forms.Label()
        Me.lblVt_3 = New System.Windows.Forms.Label()
        Me.lblVr_3 = New System.Windows.Forms.Label()
        Me.lblS_3 = New System.Windows.Forms.Label()
        Me.lblName4 = New System.Windows.Forms.Label()
        Me.lblFt_4 = New System.Windows.Forms.Label()
        Me.lblFr_4 = New System.Windows.Forms.Label()
        Me.lblP_4 = New System.Windows.Forms.Label()
        Me.lblZt_4 = New System.Windows.Forms.Label()
        Me.lblZr_4 = New System.Windows.Forms.Label()
        Me.lblZs_4 = New System.Windows.Forms.Label()
        Me.lblVt_4 = New System.Windows.Forms.Label()
        Me.lblVr_4 = New System.Windows.Forms.Label()
        Me.lblS_4 = New System.Windows.Forms.Label()
        Me.lblName5 = New System.Windows.Forms.Label()
        Me.lblFt_5 = New System.Windows.Forms.Label()
        Me.lblFr_5 = New System.Windows.Forms.Label()
        Me.lblP_5 = New System.Windows.Forms.Label()
        Me.lblZt_5 = New System.Windows.Forms.Label()
        Me.lblZr_5 = New System.Windows.Forms.Label()
        Me.lblZs_5 = New System.Windows.Forms.Label()
        Me.lblVt_5 = New System.Windows.Forms.Label()
        Me.lblVr_5 = New System.Windows.Forms.Label()
        Me.lblS_5 = New System.Windows.Forms.Label()
        Me.lblName6 = New System.Windows.Forms.Label()
        Me.lblFt_6 = New System.Windows.Forms.Label()
        Me.lblFr_6 = New System.Windows.Forms.Label()
        Me.lblP_6 = New System.Windows.Forms.Label()
        Me.lblZt_6 = New System.Windows.Forms.Label()
        Me.lblZr_6 = New System.Windows.Forms.Label()
        Me.lblZs_6 = New System.Windows.Forms.Label()
        Me.lblVt_6 = New System.Windows.Forms.Label()
        Me.lblVr_6 = New System.Windows.Forms.Label()
        Me.lblS_6 = New System.Windows.Forms.Label()
        Me.lblName7 = New System.Windows.Forms.Label()
        Me.lblFt_7 = New System.Windows.Forms.Label()
        Me.lblFr_7 = New System.Windows.Forms.Label()
        Me.lblP_7 = New System.Windows.Forms.Label()
        Me.lblZt_7 = New System.Windows.Forms.Label()
        Me.lblZr_7 = New System.Windows.Forms.Label()
        Me.lblZs_7 = New System.Windows.Forms.Label()
        Me.lblVt_7 = New System.Windows.Forms.Label()
        Me.lblVr_7 = New System.Windows.Forms.Label()
        Me.lblS_7 = New System.Windows.Forms.Label()
        Me.lblName8 = New System.Windows.Forms.Label()
        Me.lblFt_8 = New System.Windows.Forms.Label()
        Me.lblFr_8 = New System.Windows.Forms.Label()
        Me.lblP_8 = New System.Windows.Forms.Label()
        Me.lblZt_8 = New System.Windows.Forms.Label()
        Me.lblZr_8 = New System.Windows.Forms.Label()
        Me.lblZs_8 = New System.Windows.Forms.Label()
        Me.lblVt_8 = New System.Windows.Forms.Label()
        Me.lblVr_8 = New System.Windows.Forms.Label()
        Me.lblS_8 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.lblLimitZr = New System.Windows.Forms.Label()
        Me.lblLimitVr = New System.Windows.Forms.Label()
        Me.lblLimitS = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.rect_shp8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.rect_shp7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.rect_shp6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.rect_shp5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.rect_shp4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.rect_shp3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.rect_shp2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.rect_shp1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.rect_shp0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.SuspendLayout()
        '
        'lblHead0
        '
        Me.lblHead0.Location = New System.Drawing.Point(8, 31)
        Me.lblHead0.Name = "lblHead0"
        Me.lblHead0.Size = New System.Drawing.Size(72, 16)
        Me.lblHead0.TabIndex = 0
        Me.lblHead0.Text = "型式"
        Me.lblHead0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGroup0
        '
        Me.lblGroup0.Location = New System.Drawing.Point(87, 6)
        Me.lblGroup0.Name = "lblGroup0"
        Me.lblGroup0.Size = New System.Drawing.Size(189, 16)
        Me.lblGroup0.TabIndex = 1
        Me.lblGroup0.Text = "荷重"
        Me.lblGroup0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGroup1
        '
        Me.lblGroup1.Location = New System.Drawing.Point(276, 6)
        Me.lblGroup1.Name = "lblGroup1"
        Me.lblGroup1.Size = New System.Drawing.Size(189, 16)
        Me.lblGroup1.TabIndex = 2
        Me.lblGroup1.Text = "変位"
        Me.lblGroup1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGroup2
        '
        Me.lblGroup2.Location = New System.Drawing.Point(465, 6)
        Me.lblGroup2.Name = "lblGroup2"
        Me.lblGroup2.Size = New System.Drawing.Size(126, 16)
        Me.lblGroup2.TabIndex = 3
        Me.lblGroup2.Text = "出力電圧"
        Me.lblGroup2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHead1
        '
        Me.lblHead1.Location = New System.Drawing.Point(90, 31)
        Me.lblHead1.Name = "lblHead1"
        Me.lblHead1.Size = New System.Drawing.Size(57, 16)
        Me.lblHead1.TabIndex = 4
        Me.lblHead1.Text = "Ft"
        Me.lblHead1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHead2
        '
        Me.lblHead2.Location = New System.Drawing.Point(153, 31)
        Me.lblHead2.Name = "lblHead2"
        Me.lblHead2.Size = New System.Drawing.Size(57, 16)
        Me.lblHead2.TabIndex = 5
        Me.lblHead2.Text = "Fr"
        Me.lblHead2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHead3
        '
        Me.lblHead3.Location = New System.Drawing.Point(216, 31)
        Me.lblHead3.Name = "lblHead3"
        Me.lblHead3.Size = New System.Drawing.Size(57, 16)
        Me.lblHead3.TabIndex = 6
        Me.lblHead3.Text = "P"
        Me.lblHead3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHead4
        '
        Me.lblHead4.Location = New System.Drawing.Point(279, 31)
        Me.lblHead4.Name = "lblHead4"
        Me.lblHead4.Size = New System.Drawing.Size(57, 16)
        Me.lblHead4.TabIndex = 7
        Me.lblHead4.Text = "Zt"
        Me.lblHead4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHead5
        '
        Me.lblHead5.Location = New System.Drawing.Point(342, 31)
        Me.lblHead5.Name = "lblHead5"
        Me.lblHead5.Size = New System.Drawing.Size(57, 16)
        Me.lblHead5.TabIndex = 8
        Me.lblHead5.Text = "Zr"
        Me.lblHead5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHead6
        '
        Me.lblHead6.Location = New System.Drawing.Point(405, 31)
        Me.lblHead6.Name = "lblHead6"
        Me.lblHead6.Size = New System.Drawing.Size(57, 16)
        Me.lblHead6.TabIndex = 9
        Me.lblHead6.Text = "Zs"
        Me.lblHead6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHead7
        '
        Me.lblHead7.Location = New System.Drawing.Point(468, 31)
        Me.lblHead7.Name = "lblHead7"
        Me.lblHead7.Size = New System.Drawing.Size(57, 16)
        Me.lblHead7.TabIndex = 10
        Me.lblHead7.Text = "Vt"
        Me.lblHead7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHead8
        '
        Me.lblHead8.Location = New System.Drawing.Point(531, 31)
        Me.lblHead8.Name = "lblHead8"
        Me.lblHead8.Size = New System.Drawing.Size(57, 16)
        Me.lblHead8.TabIndex = 11
        Me.lblHead8.Text = "Vr"
        Me.lblHead8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHead9
        '
        Me.lblHead9.Location = New System.Drawing.Point(594, 31)
        Me.lblHead9.Name = "lblHead9"
        Me.lblHead9.Size = New System.Drawing.Size(63, 16)
        Me.lblHead9.TabIndex = 12
        Me.lblHead9.Text = "S"
        Me.lblHead9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTani0
        '
        Me.lblTani0.Location = New System.Drawing.Point(90, 50)
        Me.lblTani0.Name = "lblTani0"
        Me.lblTani0.Size = New System.Drawing.Size(57, 16)
        Me.lblTani0.TabIndex = 13
        Me.lblTani0.Text = "[kgf]"
        Me.lblTani0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTani1
        '
        Me.lblTani1.Location = New System.Drawing.Point(153, 50)
        Me.lblTani1.Name = "lblTani1"
        Me.lblTani1.Size = New System.Drawing.Size(57, 16)
        Me.lblTani1.TabIndex = 14
        Me.lblTani1.Text = "[kgf]"
        Me.lblTani1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTani2
        '
        Me.lblTani2.Location = New System.Drawing.Point(216, 50)
        Me.lblTani2.Name = "lblTani2"
        Me.lblTani2.Size = New System.Drawing.Size(57, 16)
        Me.lblTani2.TabIndex = 15
        Me.lblTani2.Text = "[kgf]"
        Me.lblTani2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTani3
        '
        Me.lblTani3.Location = New System.Drawing.Point(279, 50)
        Me.lblTani3.Name = "lblTani3"
        Me.lblTani3.Size = New System.Drawing.Size(57, 16)
        Me.lblTani3.TabIndex = 16
        Me.lblTani3.Text = "[mm]"
        Me.lblTani3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTani4
        '
        Me.lblTani4.Location = New System.Drawing.Point(342, 50)
        Me.lblTani4.Name = "lblTani4"
        Me.lblTani4.Size = New System.Drawing.Size(57, 16)
        Me.lblTani4.TabIndex = 17
        Me.lblTani4.Text = "[mm]"
        Me.lblTani4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTani5
        '
        Me.lblTani5.Location = New System.Drawing.Point(405, 50)
        Me.lblTani5.Name = "lblTani5"
        Me.lblTani5.Size = New System.Drawing.Size(57, 16)
        Me.lblTani5.TabIndex = 18
        Me.lblTani5.Text = "[mm]"
        Me.lblTani5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTani6
        '
        Me.lblTani6.Location = New System.Drawing.Point(468, 50)
        Me.lblTani6.Name = "lblTani6"
        Me.lblTani6.Size = New System.Drawing.Size(57, 16)
        Me.lblTani6.TabIndex = 19
        Me.lblTani6.Text = "[V]"
        Me.lblTani6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTani7
        '
        Me.lblTani7.Location = New System.Drawing.Point(531, 50)
        Me.lblTani7.Name = "lblTani7"
        Me.lblTani7.Size = New System.Drawing.Size(57, 16)
        Me.lblTani7.TabIndex = 20
        Me.lblTani7.Text = "[V]"
        Me.lblTani7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTani8
        '
        Me.lblTani8.Location = New System.Drawing.Point(594, 50)
        Me.lblTani8.Name = "lblTani8"
        Me.lblTani8.Size = New System.Drawing.Size(63, 16)
        Me.lblTani8.TabIndex = 21
        Me.lblTani8.Text = "[倍]"
        Me.lblTani8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName0
        '
        Me.lblName0.AutoSize = True
        Me.lblName0.Location = New System.Drawing.Point(13, 82)
        Me.lblName0.Name = "lblName0"
        Me.lblName0.Size = New System.Drawing.Size(63, 16)
        Me.lblName0.TabIndex = 22
        Me.lblName0.Text = "1 MB05B"
        '
        'lblFt_0
        '
        Me.lblFt_0.Location = New System.Drawing.Point(89, 82)
        Me.lblFt_0.Name = "lblFt_0"
        Me.lblFt_0.Size = New System.Drawing.Size(55, 16)
        Me.lblFt_0.TabIndex = 23
        Me.lblFt_0.Text = "99.9"
        Me.lblFt_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFr_0
        '
        Me.lblFr_0.Location = New System.Drawing.Point(152, 82)
        Me.lblFr_0.Name = "lblFr_0"
        Me.lblFr_0.Size = New System.Drawing.Size(55, 16)
        Me.lblFr_0.TabIndex = 24
        Me.lblFr_0.Text = "99.9"
        Me.lblFr_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP_0
        '
        Me.lblP_0.Location = New System.Drawing.Point(215, 82)
        Me.lblP_0.Name = "lblP_0"
        Me.lblP_0.Size = New System.Drawing.Size(55, 16)
        Me.lblP_0.TabIndex = 25
        Me.lblP_0.Text = "99.9"
        Me.lblP_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZt_0
        '
        Me.lblZt_0.Location = New System.Drawing.Point(278, 82)
        Me.lblZt_0.Name = "lblZt_0"
        Me.lblZt_0.Size = New System.Drawing.Size(55, 16)
        Me.lblZt_0.TabIndex = 26
        Me.lblZt_0.Text = "99.9"
        Me.lblZt_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr_0
        '
        Me.lblZr_0.Location = New System.Drawing.Point(341, 82)
        Me.lblZr_0.Name = "lblZr_0"
        Me.lblZr_0.Size = New System.Drawing.Size(55, 16)
        Me.lblZr_0.TabIndex = 27
        Me.lblZr_0.Text = "99.9"
        Me.lblZr_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZs_0
        '
        Me.lblZs_0.Location = New System.Drawing.Point(404, 82)
        Me.lblZs_0.Name = "lblZs_0"
        Me.lblZs_0.Size = New System.Drawing.Size(55, 16)
        Me.lblZs_0.TabIndex = 28
        Me.lblZs_0.Text = "99.9"
        Me.lblZs_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt_0
        '
        Me.lblVt_0.Location = New System.Drawing.Point(467, 82)
        Me.lblVt_0.Name = "lblVt_0"
        Me.lblVt_0.Size = New System.Drawing.Size(55, 16)
        Me.lblVt_0.TabIndex = 29
        Me.lblVt_0.Text = "99.9"
        Me.lblVt_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVr_0
        '
        Me.lblVr_0.Location = New System.Drawing.Point(530, 82)
        Me.lblVr_0.Name = "lblVr_0"
        Me.lblVr_0.Size = New System.Drawing.Size(55, 16)
        Me.lblVr_0.TabIndex = 30
        Me.lblVr_0.Text = "99.9"
        Me.lblVr_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblS_0
        '
        Me.lblS_0.Location = New System.Drawing.Point(593, 82)
        Me.lblS_0.Name = "lblS_0"
        Me.lblS_0.Size = New System.Drawing.Size(61, 16)
        Me.lblS_0.TabIndex = 31
        Me.lblS_0.Text = "99.9"
        Me.lblS_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName1
        '
        Me.lblName1.AutoSize = True
        Me.lblName1.Location = New System.Drawing.Point(13, 114)
        Me.lblName1.Name = "lblName1"
        Me.lblName1.Size = New System.Drawing.Size(63, 16)
        Me.lblName1.TabIndex = 32
        Me.lblName1.Text = "2 MB05B"
        '
        'lblFt_1
        '
        Me.lblFt_1.Location = New System.Drawing.Point(89, 114)
        Me.lblFt_1.Name = "lblFt_1"
        Me.lblFt_1.Size = New System.Drawing.Size(55, 16)
        Me.lblFt_1.TabIndex = 33
        Me.lblFt_1.Text = "99.9"
        Me.lblFt_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFr_1
        '
        Me.lblFr_1.Location = New System.Drawing.Point(152, 114)
        Me.lblFr_1.Name = "lblFr_1"
        Me.lblFr_1.Size = New System.Drawing.Size(55, 16)
        Me.lblFr_1.TabIndex = 34
        Me.lblFr_1.Text = "99.9"
        Me.lblFr_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP_1
        '
        Me.lblP_1.Location = New System.Drawing.Point(215, 114)
        Me.lblP_1.Name = "lblP_1"
        Me.lblP_1.Size = New System.Drawing.Size(55, 16)
        Me.lblP_1.TabIndex = 35
        Me.lblP_1.Text = "99.9"
        Me.lblP_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZt_1
        '
        Me.lblZt_1.Location = New System.Drawing.Point(278, 114)
        Me.lblZt_1.Name = "lblZt_1"
        Me.lblZt_1.Size = New System.Drawing.Size(55, 16)
        Me.lblZt_1.TabIndex = 36
        Me.lblZt_1.Text = "99.9"
        Me.lblZt_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr_1
        '
        Me.lblZr_1.Location = New System.Drawing.Point(341, 114)
        Me.lblZr_1.Name = "lblZr_1"
        Me.lblZr_1.Size = New System.Drawing.Size(55, 16)
        Me.lblZr_1.TabIndex = 37
        Me.lblZr_1.Text = "99.9"
        Me.lblZr_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZs_1
        '
        Me.lblZs_1.Location = New System.Drawing.Point(404, 114)
        Me.lblZs_1.Name = "lblZs_1"
        Me.lblZs_1.Size = New System.Drawing.Size(55, 16)
        Me.lblZs_1.TabIndex = 38
        Me.lblZs_1.Text = "99.9"
        Me.lblZs_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt_1
        '
        Me.lblVt_1.Location = New System.Drawing.Point(467, 114)
        Me.lblVt_1.Name = "lblVt_1"
        Me.lblVt_1.Size = New System.Drawing.Size(55, 16)
        Me.lblVt_1.TabIndex = 39
        Me.lblVt_1.Text = "99.9"
        Me.lblVt_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVr_1
        '
        Me.lblVr_1.Location = New System.Drawing.Point(530, 114)
        Me.lblVr_1.Name = "lblVr_1"
        Me.lblVr_1.Size = New System.Drawing.Size(55, 16)
        Me.lblVr_1.TabIndex = 40
        Me.lblVr_1.Text = "99.9"
        Me.lblVr_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblS_1
        '
        Me.lblS_1.Location = New System.Drawing.Point(593, 114)
        Me.lblS_1.Name = "lblS_1"
        Me.lblS_1.Size = New System.Drawing.Size(61, 16)
        Me.lblS_1.TabIndex = 41
        Me.lblS_1.Text = "99.9"
        Me.lblS_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName2
        '
        Me.lblName2.AutoSize = True
        Me.lblName2.Location = New System.Drawing.Point(13, 146)
        Me.lblName2.Name = "lblName2"
        Me.lblName2.Size = New System.Drawing.Size(63, 16)
        Me.lblName2.TabIndex = 42
        Me.lblName2.Text = "3 MB05B"
        '
        'lblFt_2
        '
        Me.lblFt_2.Location = New System.Drawing.Point(89, 146)
        Me.lblFt_2.Name = "lblFt_2"
        Me.lblFt_2.Size = New System.Drawing.Size(55, 16)
        Me.lblFt_2.TabIndex = 43
        Me.lblFt_2.Text = "99.9"
        Me.lblFt_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFr_2
        '
        Me.lblFr_2.Location = New System.Drawing.Point(152, 146)
        Me.lblFr_2.Name = "lblFr_2"
        Me.lblFr_2.Size = New System.Drawing.Size(55, 16)
        Me.lblFr_2.TabIndex = 44
        Me.lblFr_2.Text = "99.9"
        Me.lblFr_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP_2
        '
        Me.lblP_2.Location = New System.Drawing.Point(215, 146)
        Me.lblP_2.Name = "lblP_2"
        Me.lblP_2.Size = New System.Drawing.Size(55, 16)
        Me.lblP_2.TabIndex = 45
        Me.lblP_2.Text = "99.9"
        Me.lblP_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZt_2
        '
        Me.lblZt_2.Location = New System.Drawing.Point(278, 146)
        Me.lblZt_2.Name = "lblZt_2"
        Me.lblZt_2.Size = New System.Drawing.Size(55, 16)
        Me.lblZt_2.TabIndex = 46
        Me.lblZt_2.Text = "99.9"
        Me.lblZt_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr_2
        '
        Me.lblZr_2.Location = New System.Drawing.Point(341, 146)
        Me.lblZr_2.Name = "lblZr_2"
        Me.lblZr_2.Size = New System.Drawing.Size(55, 16)
        Me.lblZr_2.TabIndex = 47
        Me.lblZr_2.Text = "99.9"
        Me.lblZr_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZs_2
        '
        Me.lblZs_2.Location = New System.Drawing.Point(404, 146)
        Me.lblZs_2.Name = "lblZs_2"
        Me.lblZs_2.Size = New System.Drawing.Size(55, 16)
        Me.lblZs_2.TabIndex = 48
        Me.lblZs_2.Text = "99.9"
        Me.lblZs_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt_2
        '
        Me.lblVt_2.Location = New System.Drawing.Point(467, 146)
        Me.lblVt_2.Name = "lblVt_2"
        Me.lblVt_2.Size = New System.Drawing.Size(55, 16)
        Me.lblVt_2.TabIndex = 49
        Me.lblVt_2.Text = "99.9"
        Me.lblVt_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVr_2
        '
        Me.lblVr_2.Location = New System.Drawing.Point(530, 146)
        Me.lblVr_2.Name = "lblVr_2"
        Me.lblVr_2.Size = New System.Drawing.Size(55, 16)
        Me.lblVr_2.TabIndex = 50
        Me.lblVr_2.Text = "99.9"
        Me.lblVr_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblS_2
        '
        Me.lblS_2.Location = New System.Drawing.Point(593, 146)
        Me.lblS_2.Name = "lblS_2"
        Me.lblS_2.Size = New System.Drawing.Size(61, 16)
        Me.lblS_2.TabIndex = 51
        Me.lblS_2.Text = "99.9"
        Me.lblS_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName3
        '
        Me.lblName3.AutoSize = True
        Me.lblName3.Location = New System.Drawing.Point(13, 178)
        Me.lblName3.Name = "lblName3"
        Me.lblName3.Size = New System.Drawing.Size(63, 16)
        Me.lblName3.TabIndex = 52
        Me.lblName3.Text = "4 MB05B"
        '
        'lblFt_3
        '
        Me.lblFt_3.Location = New System.Drawing.Point(89, 178)
        Me.lblFt_3.Name = "lblFt_3"
        Me.lblFt_3.Size = New System.Drawing.Size(55, 16)
        Me.lblFt_3.TabIndex = 53
        Me.lblFt_3.Text = "99.9"
        Me.lblFt_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFr_3
        '
        Me.lblFr_3.Location = New System.Drawing.Point(152, 178)
        Me.lblFr_3.Name = "lblFr_3"
        Me.lblFr_3.Size = New System.Drawing.Size(55, 16)
        Me.lblFr_3.TabIndex = 54
        Me.lblFr_3.Text = "99.9"
        Me.lblFr_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP_3
        '
        Me.lblP_3.Location = New System.Drawing.Point(215, 178)
        Me.lblP_3.Name = "lblP_3"
        Me.lblP_3.Size = New System.Drawing.Size(55, 16)
        Me.lblP_3.TabIndex = 55
        Me.lblP_3.Text = "99.9"
        Me.lblP_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZt_3
        '
        Me.lblZt_3.Location = New System.Drawing.Point(278, 178)
        Me.lblZt_3.Name = "lblZt_3"
        Me.lblZt_3.Size = New System.Drawing.Size(55, 16)
        Me.lblZt_3.TabIndex = 56
        Me.lblZt_3.Text = "99.9"
        Me.lblZt_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr_3
        '
        Me.lblZr_3.Location = New System.Drawing.Point(341, 178)
        Me.lblZr_3.Name = "lblZr_3"
        Me.lblZr_3.Size = New System.Drawing.Size(55, 16)
        Me.lblZr_3.TabIndex = 57
        Me.lblZr_3.Text = "99.9"
        Me.lblZr_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZs_3
        '
        Me.lblZs_3.Location = New System.Drawing.Point(404, 178)
        Me.lblZs_3.Name = "lblZs_3"
        Me.lblZs_3.Size = New System.Drawing.Size(55, 16)
        Me.lblZs_3.TabIndex = 58
        Me.lblZs_3.Text = "99.9"
        Me.lblZs_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt_3
        '
        Me.lblVt_3.Location = New System.Drawing.Point(467, 178)
        Me.lblVt_3.Name = "lblVt_3"
        Me.lblVt_3.Size = New System.Drawing.Size(55, 16)
        Me.lblVt_3.TabIndex = 59
        Me.lblVt_3.Text = "99.9"
        Me.lblVt_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVr_3
        '
        Me.lblVr_3.Location = New System.Drawing.Point(530, 178)
        Me.lblVr_3.Name = "lblVr_3"
        Me.lblVr_3.Size = New System.Drawing.Size(55, 16)
        Me.lblVr_3.TabIndex = 60
        Me.lblVr_3.Text = "99.9"
        Me.lblVr_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblS_3
        '
        Me.lblS_3.Location = New System.Drawing.Point(593, 178)
        Me.lblS_3.Name = "lblS_3"
        Me.lblS_3.Size = New System.Drawing.Size(61, 16)
        Me.lblS_3.TabIndex = 61
        Me.lblS_3.Text = "99.9"
        Me.lblS_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName4
        '
        Me.lblName4.AutoSize = True
        Me.lblName4.Location = New System.Drawing.Point(13, 210)
        Me.lblName4.Name = "lblName4"
        Me.lblName4.Size = New System.Drawing.Size(63, 16)
        Me.lblName4.TabIndex = 62
        Me.lblName4.Text = "5 MB05B"
        '
        'lblFt_4
        '
        Me.lblFt_4.Location = New System.Drawing.Point(89, 210)
        Me.lblFt_4.Name = "lblFt_4"
        Me.lblFt_4.Size = New System.Drawing.Size(55, 16)
        Me.lblFt_4.TabIndex = 63
        Me.lblFt_4.Text = "99.9"
        Me.lblFt_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFr_4
        '
        Me.lblFr_4.Location = New System.Drawing.Point(152, 210)
        Me.lblFr_4.Name = "lblFr_4"
        Me.lblFr_4.Size = New System.Drawing.Size(55, 16)
        Me.lblFr_4.TabIndex = 64
        Me.lblFr_4.Text = "99.9"
        Me.lblFr_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP_4
        '
        Me.lblP_4.Location = New System.Drawing.Point(215, 210)
        Me.lblP_4.Name = "lblP_4"
        Me.lblP_4.Size = New System.Drawing.Size(55, 16)
        Me.lblP_4.TabIndex = 65
        Me.lblP_4.Text = "99.9"
        Me.lblP_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZt_4
        '
        Me.lblZt_4.Location = New System.Drawing.Point(278, 210)
        Me.lblZt_4.Name = "lblZt_4"
        Me.lblZt_4.Size = New System.Drawing.Size(55, 16)
        Me.lblZt_4.TabIndex = 66
        Me.lblZt_4.Text = "99.9"
        Me.lblZt_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr_4
        '
        Me.lblZr_4.Location = New System.Drawing.Point(341, 210)
        Me.lblZr_4.Name = "lblZr_4"
        Me.lblZr_4.Size = New System.Drawing.Size(55, 16)
        Me.lblZr_4.TabIndex = 67
        Me.lblZr_4.Text = "99.9"
        Me.lblZr_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZs_4
        '
        Me.lblZs_4.Location = New System.Drawing.Point(404, 210)
        Me.lblZs_4.Name = "lblZs_4"
        Me.lblZs_4.Size = New System.Drawing.Size(55, 16)
        Me.lblZs_4.TabIndex = 68
        Me.lblZs_4.Text = "99.9"
        Me.lblZs_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt_4
        '
        Me.lblVt_4.Location = New System.Drawing.Point(467, 210)
        Me.lblVt_4.Name = "lblVt_4"
        Me.lblVt_4.Size = New System.Drawing.Size(55, 16)
        Me.lblVt_4.TabIndex = 69
        Me.lblVt_4.Text = "99.9"
        Me.lblVt_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVr_4
        '
        Me.lblVr_4.Location = New System.Drawing.Point(530, 210)
        Me.lblVr_4.Name = "lblVr_4"
        Me.lblVr_4.Size = New System.Drawing.Size(55, 16)
        Me.lblVr_4.TabIndex = 70
        Me.lblVr_4.Text = "99.9"
        Me.lblVr_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblS_4
        '
        Me.lblS_4.Location = New System.Drawing.Point(593, 210)
        Me.lblS_4.Name = "lblS_4"
        Me.lblS_4.Size = New System.Drawing.Size(61, 16)
        Me.lblS_4.TabIndex = 71
        Me.lblS_4.Text = "99.9"
        Me.lblS_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName5
        '
        Me.lblName5.AutoSize = True
        Me.lblName5.Location = New System.Drawing.Point(13, 242)
        Me.lblName5.Name = "lblName5"
        Me.lblName5.Size = New System.Drawing.Size(63, 16)
        Me.lblName5.TabIndex = 72
        Me.lblName5.Text = "6 MB05B"
        '
        'lblFt_5
        '
        Me.lblFt_5.Location = New System.Drawing.Point(89, 242)
        Me.lblFt_5.Name = "lblFt_5"
        Me.lblFt_5.Size = New System.Drawing.Size(55, 16)
        Me.lblFt_5.TabIndex = 73
        Me.lblFt_5.Text = "99.9"
        Me.lblFt_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFr_5
        '
        Me.lblFr_5.Location = New System.Drawing.Point(152, 242)
        Me.lblFr_5.Name = "lblFr_5"
        Me.lblFr_5.Size = New System.Drawing.Size(55, 16)
        Me.lblFr_5.TabIndex = 74
        Me.lblFr_5.Text = "99.9"
        Me.lblFr_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP_5
        '
        Me.lblP_5.Location = New System.Drawing.Point(215, 242)
        Me.lblP_5.Name = "lblP_5"
        Me.lblP_5.Size = New System.Drawing.Size(55, 16)
        Me.lblP_5.TabIndex = 75
        Me.lblP_5.Text = "99.9"
        Me.lblP_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZt_5
        '
        Me.lblZt_5.Location = New System.Drawing.Point(278, 242)
        Me.lblZt_5.Name = "lblZt_5"
        Me.lblZt_5.Size = New System.Drawing.Size(55, 16)
        Me.lblZt_5.TabIndex = 76
        Me.lblZt_5.Text = "99.9"
        Me.lblZt_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr_5
        '
        Me.lblZr_5.Location = New System.Drawing.Point(341, 242)
        Me.lblZr_5.Name = "lblZr_5"
        Me.lblZr_5.Size = New System.Drawing.Size(55, 16)
        Me.lblZr_5.TabIndex = 77
        Me.lblZr_5.Text = "99.9"
        Me.lblZr_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZs_5
        '
        Me.lblZs_5.Location = New System.Drawing.Point(404, 242)
        Me.lblZs_5.Name = "lblZs_5"
        Me.lblZs_5.Size = New System.Drawing.Size(55, 16)
        Me.lblZs_5.TabIndex = 78
        Me.lblZs_5.Text = "99.9"
        Me.lblZs_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt_5
        '
        Me.lblVt_5.Location = New System.Drawing.Point(467, 242)
        Me.lblVt_5.Name = "lblVt_5"
        Me.lblVt_5.Size = New System.Drawing.Size(55, 16)
        Me.lblVt_5.TabIndex = 79
        Me.lblVt_5.Text = "99.9"
        Me.lblVt_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVr_5
        '
        Me.lblVr_5.Location = New System.Drawing.Point(530, 242)
        Me.lblVr_5.Name = "lblVr_5"
        Me.lblVr_5.Size = New System.Drawing.Size(55, 16)
        Me.lblVr_5.TabIndex = 80
        Me.lblVr_5.Text = "99.9"
        Me.lblVr_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblS_5
        '
        Me.lblS_5.Location = New System.Drawing.Point(593, 242)
        Me.lblS_5.Name = "lblS_5"
        Me.lblS_5.Size = New System.Drawing.Size(61, 16)
        Me.lblS_5.TabIndex = 81
        Me.lblS_5.Text = "99.9"
        Me.lblS_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName6
        '
        Me.lblName6.AutoSize = True
        Me.lblName6.Location = New System.Drawing.Point(13, 274)
        Me.lblName6.Name = "lblName6"
        Me.lblName6.Size = New System.Drawing.Size(63, 16)
        Me.lblName6.TabIndex = 82
        Me.lblName6.Text = "7 MB05B"
        '
        'lblFt_6
        '
        Me.lblFt_6.Location = New System.Drawing.Point(89, 274)
        Me.lblFt_6.Name = "lblFt_6"
        Me.lblFt_6.Size = New System.Drawing.Size(55, 16)
        Me.lblFt_6.TabIndex = 83
        Me.lblFt_6.Text = "99.9"
        Me.lblFt_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFr_6
        '
        Me.lblFr_6.Location = New System.Drawing.Point(152, 274)
        Me.lblFr_6.Name = "lblFr_6"
        Me.lblFr_6.Size = New System.Drawing.Size(55, 16)
        Me.lblFr_6.TabIndex = 84
        Me.lblFr_6.Text = "99.9"
        Me.lblFr_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP_6
        '
        Me.lblP_6.Location = New System.Drawing.Point(215, 274)
        Me.lblP_6.Name = "lblP_6"
        Me.lblP_6.Size = New System.Drawing.Size(55, 16)
        Me.lblP_6.TabIndex = 85
        Me.lblP_6.Text = "99.9"
        Me.lblP_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZt_6
        '
        Me.lblZt_6.Location = New System.Drawing.Point(278, 274)
        Me.lblZt_6.Name = "lblZt_6"
        Me.lblZt_6.Size = New System.Drawing.Size(55, 16)
        Me.lblZt_6.TabIndex = 86
        Me.lblZt_6.Text = "99.9"
        Me.lblZt_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr_6
        '
        Me.lblZr_6.Location = New System.Drawing.Point(341, 274)
        Me.lblZr_6.Name = "lblZr_6"
        Me.lblZr_6.Size = New System.Drawing.Size(55, 16)
        Me.lblZr_6.TabIndex = 87
        Me.lblZr_6.Text = "99.9"
        Me.lblZr_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZs_6
        '
        Me.lblZs_6.Location = New System.Drawing.Point(404, 274)
        Me.lblZs_6.Name = "lblZs_6"
        Me.lblZs_6.Size = New System.Drawing.Size(55, 16)
        Me.lblZs_6.TabIndex = 88
        Me.lblZs_6.Text = "99.9"
        Me.lblZs_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt_6
        '
        Me.lblVt_6.Location = New System.Drawing.Point(467, 274)
        Me.lblVt_6.Name = "lblVt_6"
        Me.lblVt_6.Size = New System.Drawing.Size(55, 16)
        Me.lblVt_6.TabIndex = 89
        Me.lblVt_6.Text = "99.9"
        Me.lblVt_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVr_6
        '
        Me.lblVr_6.Location = New System.Drawing.Point(530, 274)
        Me.lblVr_6.Name = "lblVr_6"
        Me.lblVr_6.Size = New System.Drawing.Size(55, 16)
        Me.lblVr_6.TabIndex = 90
        Me.lblVr_6.Text = "99.9"
        Me.lblVr_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblS_6
        '
        Me.lblS_6.Location = New System.Drawing.Point(593, 274)
        Me.lblS_6.Name = "lblS_6"
        Me.lblS_6.Size = New System.Drawing.Size(61, 16)
        Me.lblS_6.TabIndex = 91
        Me.lblS_6.Text = "99.9"
        Me.lblS_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName7
        '
        Me.lblName7.AutoSize = True
        Me.lblName7.Location = New System.Drawing.Point(13, 306)
        Me.lblName7.Name = "lblName7"
        Me.lblName7.Size = New System.Drawing.Size(63, 16)
        Me.lblName7.TabIndex = 92
        Me.lblName7.Text = "8 MB05B"
        '
        'lblFt_7
        '
        Me.lblFt_7.Location = New System.Drawing.Point(89, 306)
        Me.lblFt_7.Name = "lblFt_7"
        Me.lblFt_7.Size = New System.Drawing.Size(55, 16)
        Me.lblFt_7.TabIndex = 93
        Me.lblFt_7.Text = "99.9"
        Me.lblFt_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFr_7
        '
        Me.lblFr_7.Location = New System.Drawing.Point(152, 306)
        Me.lblFr_7.Name = "lblFr_7"
        Me.lblFr_7.Size = New System.Drawing.Size(55, 16)
        Me.lblFr_7.TabIndex = 94
        Me.lblFr_7.Text = "99.9"
        Me.lblFr_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP_7
        '
        Me.lblP_7.Location = New System.Drawing.Point(215, 306)
        Me.lblP_7.Name = "lblP_7"
        Me.lblP_7.Size = New System.Drawing.Size(55, 16)
        Me.lblP_7.TabIndex = 95
        Me.lblP_7.Text = "99.9"
        Me.lblP_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZt_7
        '
        Me.lblZt_7.Location = New System.Drawing.Point(278, 306)
        Me.lblZt_7.Name = "lblZt_7"
        Me.lblZt_7.Size = New System.Drawing.Size(55, 16)
        Me.lblZt_7.TabIndex = 96
        Me.lblZt_7.Text = "99.9"
        Me.lblZt_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr_7
        '
        Me.lblZr_7.Location = New System.Drawing.Point(341, 306)
        Me.lblZr_7.Name = "lblZr_7"
        Me.lblZr_7.Size = New System.Drawing.Size(55, 16)
        Me.lblZr_7.TabIndex = 97
        Me.lblZr_7.Text = "99.9"
        Me.lblZr_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZs_7
        '
        Me.lblZs_7.Location = New System.Drawing.Point(404, 306)
        Me.lblZs_7.Name = "lblZs_7"
        Me.lblZs_7.Size = New System.Drawing.Size(55, 16)
        Me.lblZs_7.TabIndex = 98
        Me.lblZs_7.Text = "99.9"
        Me.lblZs_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt_7
        '
        Me.lblVt_7.Location = New System.Drawing.Point(467, 306)
        Me.lblVt_7.Name = "lblVt_7"
        Me.lblVt_7.Size = New System.Drawing.Size(55, 16)
        Me.lblVt_7.TabIndex = 99
        Me.lblVt_7.Text = "99.9"
        Me.lblVt_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVr_7
        '
        Me.lblVr_7.Location = New System.Drawing.Point(530, 306)
        Me.lblVr_7.Name = "lblVr_7"
        Me.lblVr_7.Size = New System.Drawing.Size(55, 16)
        Me.lblVr_7.TabIndex = 100
        Me.lblVr_7.Text = "99.9"
        Me.lblVr_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblS_7
        '
        Me.lblS_7.Location = New System.Drawing.Point(593, 306)
        Me.lblS_7.Name = "lblS_7"
        Me.lblS_7.Size = New System.Drawing.Size(61, 16)
        Me.lblS_7.TabIndex = 101
        Me.lblS_7.Text = "99.9"
        Me.lblS_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName8
        '
        Me.lblName8.AutoSize = True
        Me.lblName8.Location = New System.Drawing.Point(13, 338)
        Me.lblName8.Name = "lblName8"
        Me.lblName8.Size = New System.Drawing.Size(63, 16)
        Me.lblName8.TabIndex = 102
        Me.lblName8.Text = "9 MB05B"
        '
        'lblFt_8
        '
        Me.lblFt_8.Location = New System.Drawing.Point(89, 338)
        Me.lblFt_8.Name = "lblFt_8"
        Me.lblFt_8.Size = New System.Drawing.Size(55, 16)
        Me.lblFt_8.TabIndex = 103
        Me.lblFt_8.Text = "99.9"
        Me.lblFt_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFr_8
        '
        Me.lblFr_8.Location = New System.Drawing.Point(152, 338)
        Me.lblFr_8.Name = "lblFr_8"
        Me.lblFr_8.Size = New System.Drawing.Size(55, 16)
        Me.lblFr_8.TabIndex = 104
        Me.lblFr_8.Text = "99.9"
        Me.lblFr_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP_8
        '
        Me.lblP_8.Location = New System.Drawing.Point(215, 338)
        Me.lblP_8.Name = "lblP_8"
        Me.lblP_8.Size = New System.Drawing.Size(55, 16)
        Me.lblP_8.TabIndex = 105
        Me.lblP_8.Text = "99.9"
        Me.lblP_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZt_8
        '
        Me.lblZt_8.Location = New System.Drawing.Point(278, 338)
        Me.lblZt_8.Name = "lblZt_8"
        Me.lblZt_8.Size = New System.Drawing.Size(55, 16)
        Me.lblZt_8.TabIndex = 106
        Me.lblZt_8.Text = "99.9"
        Me.lblZt_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr_8
        '
        Me.lblZr_8.Location = New System.Drawing.Point(341, 338)
        Me.lblZr_8.Name = "lblZr_8"
        Me.lblZr_8.Size = New System.Drawing.Size(55, 16)
        Me.lblZr_8.TabIndex = 107
        Me.lblZr_8.Text = "99.9"
        Me.lblZr_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZs_8
        '
        Me.lblZs_8.Location = New System.Drawing.Point(404, 338)
        Me.lblZs_8.Name = "lblZs_8"
        Me.lblZs_8.Size = New System.Drawing.Size(55, 16)
        Me.lblZs_8.TabIndex = 108
        Me.lblZs_8.Text = "99.9"
        Me.lblZs_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt_8
        '
        Me.lblVt_8.Location = New System.Drawing.Point(467, 338)
        Me.lblVt_8.Name = "lblVt_8"
        Me.lblVt_8.Size = New System.Drawing.Size(55, 16)
        Me.lblVt_8.TabIndex = 109
        Me.lblVt_8.Text = "99.9"
        Me.lblVt_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVr_8
        '
        Me.lblVr_8.Location = New System.Drawing.Point(530, 338)
        Me.lblVr_8.Name = "lblVr_8"
        Me.lblVr_8.Size = New System.Drawing.Size(55, 16)
        Me.lblVr_8.TabIndex = 110
        Me.lblVr_8.Text = "99.9"
        Me.lblVr_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblS_8
        '
        Me.lblS_8.Location = New System.Drawing.Point(593, 338)
        Me.lblS_8.Name = "lblS_8"
        Me.lblS_8.Size = New System.Drawing.Size(61, 16)
        Me.lblS_8.TabIndex = 111
        Me.lblS_8.Text = "99.9"
        Me.lblS_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(8, 374)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(71, 16)
        Me.Label113.TabIndex = 112
        Me.Label113.Text = "許容範囲"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLimitZr
        '
        Me.lblLimitZr.AutoSize = True
        Me.lblLimitZr.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblLimitZr.Location = New System.Drawing.Point(342, 370)
        Me.lblLimitZr.Name = "lblLimitZr"
        Me.lblLimitZr.Size = New System.Drawing.Size(120, 12)
        Me.lblLimitZr.TabIndex = 113
        Me.lblLimitZr.Text = "Zr/Zs < 0.65"
        '
        'lblLimitVr
        '
        Me.lblLimitVr.AutoSize = True
        Me.lblLimitVr.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblLimitVr.Location = New System.Drawing.Point(468, 370)
        Me.lblLimitVr.Name = "lblLimitVr"
        Me.lblLimitVr.Size = New System.Drawing.Size(57, 12)
        Me.lblLimitVr.TabIndex = 114
        Me.lblLimitVr.Text = "Vr ≦ 0.500"
        '
        'lblLimitS
        '
        Me.lblLimitS.AutoSize = True
        Me.lblLimitS.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblLimitS.Location = New System.Drawing.Point(575, 370)
        Me.lblLimitS.Name = "lblLimitS"
        Me.lblLimitS.Size = New System.Drawing.Size(65, 12)
        Me.lblLimitS.TabIndex = 115
        Me.lblLimitS.Text = "6 ≦ S ≦ 80"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.rect_shp8, Me.rect_shp7, Me.rect_shp6, Me.rect_shp5, Me.rect_shp4, Me.rect_shp3, Me.rect_shp2, Me.rect_shp1, Me.rect_shp0, Me.LineShape1, Me.LineShape2, Me.LineShape3, Me.LineShape4, Me.LineShape5, Me.LineShape6, Me.LineShape7, Me.LineShape8, Me.LineShape9, Me.LineShape10, Me.LineShape11, Me.LineShape12, Me.LineShape13, Me.LineShape14, Me.LineShape15, Me.LineShape16})
        Me.ShapeContainer1.Size = New System.Drawing.Size(661, 441)
        Me.ShapeContainer1.TabIndex = 116
        Me.ShapeContainer1.TabStop = False
        '
        'rect_shp8
        '
        Me.rect_shp8.BorderColor = System.Drawing.Color.Red
        Me.rect_shp8.Location = New System.Drawing.Point(7, 332)
        Me.rect_shp8.Name = "rect_shp8"
        Me.rect_shp8.Size = New System.Drawing.Size(650, 27)
        '
        'rect_shp7
        '
        Me.rect_shp7.BorderColor = System.Drawing.Color.Red
        Me.rect_shp7.Location = New System.Drawing.Point(7, 300)
        Me.rect_shp7.Name = "rect_shp7"
        Me.rect_shp7.Size = New System.Drawing.Size(650, 27)
        '
        'rect_shp6
        '
        Me.rect_shp6.BorderColor = System.Drawing.Color.Red
        Me.rect_shp6.Location = New System.Drawing.Point(7, 268)
        Me.rect_shp6.Name = "rect_shp6"
        Me.rect_shp6.Size = New System.Drawing.Size(650, 27)
        '
        'rect_shp5
        '
        Me.rect_shp5.BorderColor = System.Drawing.Color.Red
        Me.rect_shp5.Location = New System.Drawing.Point(7, 236)
        Me.rect_shp5.Name = "rect_shp5"
        Me.rect_shp5.Size = New System.Drawing.Size(650, 27)
        '
        'rect_shp4
        '
        Me.rect_shp4.BorderColor = System.Drawing.Color.Red
        Me.rect_shp4.Location = New System.Drawing.Point(7, 204)
        Me.rect_shp4.Name = "rect_shp4"
        Me.rect_shp4.Size = New System.Drawing.Size(650, 27)
        '
        'rect_shp3
        '
        Me.rect_shp3.BorderColor = System.Drawing.Color.Red
        Me.rect_shp3.Location = New System.Drawing.Point(7, 172)
        Me.rect_shp3.Name = "rect_shp3"
        Me.rect_shp3.Size = New System.Drawing.Size(650, 27)
        '
        'rect_shp2
        '
        Me.rect_shp2.BorderColor = System.Drawing.Color.Red
        Me.rect_shp2.Location = New System.Drawing.Point(7, 140)
        Me.rect_shp2.Name = "rect_shp2"
        Me.rect_shp2.Size = New System.Drawing.Size(650, 27)
        '
        'rect_shp1
        '
        Me.rect_shp1.BorderColor = System.Drawing.Color.Red
        Me.rect_shp1.Location = New System.Drawing.Point(7, 108)
        Me.rect_shp1.Name = "rect_shp1"
        Me.rect_shp1.Size = New System.Drawing.Size(650, 27)
        '
        'rect_shp0
        '
        Me.rect_shp0.BorderColor = System.Drawing.Color.Red
        Me.rect_shp0.Location = New System.Drawing.Point(7, 76)
        Me.rect_shp0.Name = "rect_shp0"
        Me.rect_shp0.Size = New System.Drawing.Size(650, 27)
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 0
        Me.LineShape1.X2 = 660
        Me.LineShape1.Y1 = 0
        Me.LineShape1.Y2 = 0
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 0
        Me.LineShape2.X2 = 660
        Me.LineShape2.Y1 = 69
        Me.LineShape2.Y2 = 69
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 0
        Me.LineShape3.X2 = 660
        Me.LineShape3.Y1 = 362
        Me.LineShape3.Y2 = 362
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 0
        Me.LineShape4.X2 = 660
        Me.LineShape4.Y1 = 400
        Me.LineShape4.Y2 = 400
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 0
        Me.LineShape5.X2 = 0
        Me.LineShape5.Y1 = 0
        Me.LineShape5.Y2 = 400
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 660
        Me.LineShape6.X2 = 660
        Me.LineShape6.Y1 = 0
        Me.LineShape6.Y2 = 400
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 87
        Me.LineShape7.X2 = 87
        Me.LineShape7.Y1 = 0
        Me.LineShape7.Y2 = 400
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 276
        Me.LineShape8.X2 = 276
        Me.LineShape8.Y1 = 0
        Me.LineShape8.Y2 = 400
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 465
        Me.LineShape9.X2 = 465
        Me.LineShape9.Y1 = 0
        Me.LineShape9.Y2 = 400
        '
        'LineShape10
        '
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 591
        Me.LineShape10.X2 = 591
        Me.LineShape10.Y1 = 0
        Me.LineShape10.Y2 = 400
        '
        'LineShape11
        '
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 88
        Me.LineShape11.X2 = 591
        Me.LineShape11.Y1 = 25
        Me.LineShape11.Y2 = 25
        '
        'LineShape12
        '
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 150
        Me.LineShape12.X2 = 150
        Me.LineShape12.Y1 = 26
        Me.LineShape12.Y2 = 400
        '
        'LineShape13
        '
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 213
        Me.LineShape13.X2 = 213
        Me.LineShape13.Y1 = 26
        Me.LineShape13.Y2 = 400
        '
        'LineShape14
        '
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 339
        Me.LineShape14.X2 = 339
        Me.LineShape14.Y1 = 26
        Me.LineShape14.Y2 = 400
        '
        'LineShape15
        '
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.X1 = 402
        Me.LineShape15.X2 = 402
        Me.LineShape15.Y1 = 26
        Me.LineShape15.Y2 = 400
        '
        'LineShape16
        '
        Me.LineShape16.Name = "LineShape16"
        Me.LineShape16.X1 = 528
        Me.LineShape16.X2 = 528
        Me.LineShape16.Y1 = 26
        Me.LineShape16.Y2 = 400
        '
        'frmResult1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(661, 441)
        Me.Controls.Add(Me.lblHead0)
        Me.Controls.Add(Me.lblGroup0)
        Me.Controls.Add(Me.lblGroup1)
        Me.Controls.Add(Me.lblGroup2)
        Me.Controls.Add(Me.lblHead1)
        Me.Controls.Add(Me.lblHead2)
        Me.Controls.Add(Me.lblHead3)
        Me.Controls.Add(Me.lblHead4)
        Me.Controls.Add(Me.lblHead5)
        Me.Controls.Add(Me.lblHead6)
        Me.Controls.Add(Me.lblHead7)
        Me.Controls.Add(Me.lblHead8)
        Me.Controls.Add(Me.lblHead9)
        Me.Controls.Add(Me.lblTani0)
        Me.Controls.Add(Me.lblTani1)
        Me.Controls.Add(Me.lblTani2)
        Me.Controls.Add(Me.lblTani3)
        Me.Controls.Add(Me.lblTani4)
        Me.Controls.Add(Me.lblTani5)
        Me.Controls.Add(Me.lblTani6)
        Me.Controls.Add(Me.lblTani7)
        Me.Controls.Add(Me.lblTani8)
        Me.Controls.Add(Me.lblName0)
        Me.Controls.Add(Me.lblFt_0)
        Me.Controls.Add(Me.lblFr_0)
        Me.Controls.Add(Me.lblP_0)
        Me.Controls.Add(Me.lblZt_0)
        Me.Controls.Add(Me.lblZr_0)
        Me.Controls.Add(Me.lblZs_0)
        Me.Controls.Add(Me.lblVt_0)
        Me.Controls.Add(Me.lblVr_0)
        Me.Controls.Add(Me.lblS_0)
        Me.Controls.Add(Me.lblName1)
        Me.Controls.Add(Me.lblFt_1)
        Me.Controls.Add(Me.lblFr_1)
        Me.Controls.Add(Me.lblP_1)
        Me.Controls.Add(Me.lblZt_1)
        Me.Controls.Add(Me.lblZr_1)
        Me.Controls.Add(Me.lblZs_1)
        Me.Controls.Add(Me.lblVt_1)
        Me.Controls.Add(Me.lblVr_1)
        Me.Controls.Add(Me.lblS_1)
        Me.Controls.Add(Me.lblName2)
        Me.Controls.Add(Me.lblFt_2)
        Me.Controls.Add(Me.lblFr_2)
        Me.Controls.Add(Me.lblP_2)
        Me.Controls.Add(Me.lblZt_2)
        Me.Controls.Add(Me.lblZr_2)
        Me.Controls.Add(Me.lblZs_2)
        Me.Controls.Add(Me.lblVt_2)
        Me.Controls.Add(Me.lblVr_2)
        Me.Controls.Add(Me.lblS_2)
        Me.Controls.Add(Me.lblName3)
        Me.Controls.Add(Me.lblFt_3)
        Me.Controls.Add(Me.lblFr_3)
        Me.Controls.Add(Me.lblP_3)
        Me.Controls.Add(Me.lblZt_3)
        Me.Controls.Add(Me.lblZr_3)
        Me.Controls.Add(Me.lblZs_3)
        Me.Controls.Add(Me.lblVt_3)
        Me.Controls.Add(Me.lblVr_3)
        Me.Controls.Add(Me.lblS_3)
        Me.Controls.Add(Me.lblName4)
        Me.Controls.Add(Me.lblFt_4)
        Me.Controls.Add(Me.lblFr_4)
        Me.Controls.Add(Me.lblP_4)
        Me.Controls.Add(Me.lblZt_4)
        Me.Controls.Add(Me.lblZr_4)
        Me.Controls.Add(Me.lblZs_4)
        Me.Controls.Add(Me.lblVt_4)
        Me.Controls.Add(Me.lblVr_4)
        Me.Controls.Add(Me.lblS_4)
        Me.Controls.Add(Me.lblName5)
        Me.Controls.Add(Me.lblFt_5)
        Me.Controls.Add(Me.lblFr_5)
        Me.Controls.Add(Me.lblP_5)
        Me.Controls.Add(Me.lblZt_5)
        Me.Controls.Add(Me.lblZr_5)
        Me.Controls.Add(Me.lblZs_5)
        Me.Controls.Add(Me.lblVt_5)
        Me.Controls.Add(Me.lblVr_5)
        Me.Controls.Add(Me.lblS_5)
        Me.Controls.Add(Me.lblName6)
        Me.Controls.Add(Me.lblFt_6)
        Me.Controls.Add(Me.lblFr_6)
        Me.Controls.Add(Me.lblP_6)
        Me.Controls.Add(Me.lblZt_6)
        Me.Controls.Add(Me.lblZr_6)
        Me.Controls.Add(Me.lblZs_6)
        Me.Controls.Add(Me.lblVt_6)
        Me.Controls.Add(Me.lblVr_6)
        Me.Controls.Add(Me.lblS_6)
        Me.Controls.Add(Me.lblName7)
        Me.Controls.Add(Me.lblFt_7)
        Me.Controls.Add(Me.lblFr_7)
        Me.Controls.Add(Me.lblP_7)
        Me.Controls.Add(Me.lblZt_7)
        Me.Controls.Add(Me.lblZr_7)
        Me.Controls.Add(Me.lblZs_7)
        Me.Controls.Add(Me.lblVt_7)
        Me.Controls.Add(Me.lblVr_7)
        Me.Controls.Add(Me.lblS_7)
        Me.Controls.Add(Me.lblName8)
        Me.Controls.Add(Me.lblFt_8)
        Me.Controls.Add(Me.lblFr_8)
        Me.Controls.Add(Me.lblP_8)
        Me.Controls.Add(Me.lblZt_8)
        Me.Controls.Add(Me.lblZr_8)
        Me.Controls.Add(Me.lblZs_8)
        Me.Controls.Add(Me.lblVt_8)
        Me.Controls.Add(Me.lblVr_8)
        Me.Controls.Add(Me.lblS_8)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.lblLimitZr)
        Me.Controls.Add(Me.lblLimitVr)
        Me.Controls.Add(Me.lblLimitS)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmResult1"
        Me.Text = "選定結果1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHead0 As System.Windows.Forms.Label
    Friend WithEvents lblGroup0 As System.Windows.Forms.Label
    Friend WithEvents lblGroup1 As System.Windows.Forms.Label
    Friend WithEvents lblGroup2 As System.Windows.Forms.Label
    Friend WithEvents lblHead1 As System.Windows.Forms.Label
    Friend WithEvents lblHead2 As System.Windows.Forms.Label
    Friend WithEvents lblHead3 As System.Windows.Forms.Label
    Friend WithEvents lblHead4 As System.Windows.Forms.Label
    Friend WithEvents lblHead5 As System.Windows.Forms.Label
    Friend WithEvents lblHead6 As System.Windows.Forms.Label
    Friend WithEvents lblHead7 As System.Windows.Forms.Label
    Friend WithEvents lblHead8 As System.Windows.Forms.Label
    Friend WithEvents lblHead9 As System.Windows.Forms.Label
    Friend WithEvents lblTani0 As System.Windows.Forms.Label
    Friend WithEvents lblTani1 As System.Windows.Forms.Label
    Friend WithEvents lblTani2 As System.Windows.Forms.Label
    Friend WithEvents lblTani3 As System.Windows.Forms.Label
    Friend WithEvents lblTani4 As System.Windows.Forms.Label
    Friend WithEvents lblTani5 As System.Windows.Forms.Label
    Friend WithEvents lblTani6 As System.Windows.Forms.Label
    Friend WithEvents lblTani7 As System.Windows.Forms.Label
    Friend WithEvents lblTani8 As System.Windows.Forms.Label
    Friend WithEvents lblName0 As System.Windows.Forms.Label
    Friend WithEvents lblFt_0 As System.Windows.Forms.Label
    Friend WithEvents lblFr_0 As System.Windows.Forms.Label
    Friend WithEvents lblP_0 As System.Windows.Forms.Label
    Friend WithEvents lblZt_0 As System.Windows.Forms.Label
    Friend WithEvents lblZr_0 As System.Windows.Forms.Label
    Friend WithEvents lblZs_0 As System.Windows.Forms.Label
    Friend WithEvents lblVt_0 As System.Windows.Forms.Label
    Friend WithEvents lblVr_0 As System.Windows.Forms.Label
    Friend WithEvents lblS_0 As System.Windows.Forms.Label
    Friend WithEvents lblName1 As System.Windows.Forms.Label
    Friend WithEvents lblFt_1 As System.Windows.Forms.Label
    Friend WithEvents lblFr_1 As System.Windows.Forms.Label
    Friend WithEvents lblP_1 As System.Windows.Forms.Label
    Friend WithEvents lblZt_1 As System.Windows.Forms.Label
    Friend WithEvents lblZr_1 As System.Windows.Forms.Label
    Friend WithEvents lblZs_1 As System.Windows.Forms.Label
    Friend WithEvents lblVt_1 As System.Windows.Forms.Label
    Friend WithEvents lblVr_1 As System.Windows.Forms.Label
    Friend WithEvents lblS_1 As System.Windows.Forms.Label
    Friend WithEvents lblName2 As System.Windows.Forms.Label
    Friend WithEvents lblFt_2 As System.Windows.Forms.Label
    Friend WithEvents lblFr_2 As System.Windows.Forms.Label
    Friend WithEvents lblP_2 As System.Windows.Forms.Label
    Friend WithEvents lblZt_2 As System.Windows.Forms.Label
    Friend WithEvents lblZr_2 As System.Windows.Forms.Label
    Friend WithEvents lblZs_2 As System.Windows.Forms.Label
    Friend WithEvents lblVt_2 As System.Windows.Forms.Label
    Friend WithEvents lblVr_2 As System.Windows.Forms.Label
    Friend WithEvents lblS_2 As System.Windows.Forms.Label
    Friend WithEvents lblName3 As System.Windows.Forms.Label
    Friend WithEvents lblFt_3 As System.Windows.Forms.Label
    Friend WithEvents lblFr_3 As System.Windows.Forms.Label
    Friend WithEvents lblP_3 As System.Windows.Forms.Label
    Friend WithEvents lblZt_3 As System.Windows.Forms.Label
    Friend WithEvents lblZr_3 As System.Windows.Forms.Label
    Friend WithEvents lblZs_3 As System.Windows.Forms.Label
    Friend WithEvents lblVt_3 As System.Windows.Forms.Label
    Friend WithEvents lblVr_3 As System.Windows.Forms.Label
    Friend WithEvents lblS_3 As System.Windows.Forms.Label
    Friend WithEvents lblName4 As System.Windows.Forms.Label
    Friend WithEvents lblFt_4 As System.Windows.Forms.Label
    Friend WithEvents lblFr_4 As System.Windows.Forms.Label
    Friend WithEvents lblP_4 As System.Windows.Forms.Label
    Friend WithEvents lblZt_4 As System.Windows.Forms.Label
    Friend WithEvents lblZr_4 As System.Windows.Forms.Label
    Friend WithEvents lblZs_4 As System.Windows.Forms.Label
    Friend WithEvents lblVt_4 As System.Windows.Forms.Label
    Friend WithEvents lblVr_4 As System.Windows.Forms.Label
    Friend WithEvents lblS_4 As System.Windows.Forms.Label
    Friend WithEvents lblName5 As System.Windows.Forms.Label
    Friend WithEvents lblFt_5 As System.Windows.Forms.Label
    Friend WithEvents lblFr_5 As System.Windows.Forms.Label
    Friend WithEvents lblP_5 As System.Windows.Forms.Label
    Friend WithEvents lblZt_5 As System.Windows.Forms.Label
    Friend WithEvents lblZr_5 As System.Windows.Forms.Label
    Friend WithEvents lblZs_5 As System.Windows.Forms.Label
    Friend WithEvents lblVt_5 As System.Windows.Forms.Label
    Friend WithEvents lblVr_5 As System.Windows.Forms.Label
    Friend WithEvents lblS_5 As System.Windows.Forms.Label
    Friend WithEvents lblName6 As System.Windows.Forms.Label
    Friend WithEvents lblFt_6 As System.Windows.Forms.Label
    Friend WithEvents lblFr_6 As System.Windows.Forms.Label
    Friend WithEvents lblP_6 As System.Windows.Forms.Label
    Friend WithEvents lblZt_6 As System.Windows.Forms.Label
    Friend WithEvents lblZr_6 As System.Windows.Forms.Label
    Friend WithEvents lblZs_6 As System.Windows.Forms.Label
    Friend WithEvents lblVt_6 As System.Windows.Forms.Label
    Friend WithEvents lblVr_6 As System.Windows.Forms.Label
    Friend WithEvents lblS_6 As System.Windows.Forms.Label
    Friend WithEvents lblName7 As System.Windows.Forms.Label
    Friend WithEvents lblFt_7 As System.Windows.Forms.Label
    Friend WithEvents lblFr_7 As System.Windows.Forms.Label
    Friend WithEvents lblP_7 As System.Windows.Forms.Label
    Friend WithEvents lblZt_7 As System.Windows.Forms.Label
    Friend WithEvents lblZr_7 As System.Windows.Forms.Label
    Friend WithEvents lblZs_7 As System.Windows.Forms.Label
    Friend WithEvents lblVt_7 As System.Windows.Forms.Label
    Friend WithEvents lblVr_7 As System.Windows.Forms.Label
    Friend WithEvents lblS_7 As System.Windows.Forms.Label
    Friend WithEvents lblName8 As System.Windows.Forms.Label
    Friend WithEvents lblFt_8 As System.Windows.Forms.Label
    Friend WithEvents lblFr_8 As System.Windows.Forms.Label
    Friend WithEvents lblP_8 As System.Windows.Forms.Label
    Friend WithEvents lblZt_8 As System.Windows.Forms.Label
    Friend WithEvents lblZr_8 As System.Windows.Forms.Label
    Friend WithEvents lblZs_8 As System.Windows.Forms.Label
    Friend WithEvents lblVt_8 As System.Windows.Forms.Label
    Friend WithEvents lblVr_8 As System.Windows.Forms.Label
    Friend WithEvents lblS_8 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents lblLimitZr As System.Windows.Forms.Label
    Friend WithEvents lblLimitVr As System.Windows.Forms.Label
    Friend WithEvents lblLimitS As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents rect_shp8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
