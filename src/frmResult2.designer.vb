<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResult2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResult2))
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdReturn = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.lblB8 = New System.Windows.Forms.Label()
        Me.lblE8 = New System.Windows.Forms.Label()
        Me.lblF1F3_8 = New System.Windows.Forms.Label()
        Me.lblF1F2_8 = New System.Windows.Forms.Label()
        Me.lblF3_8 = New System.Windows.Forms.Label()
        Me.lblF2_8 = New System.Windows.Forms.Label()
        Me.lblF1_8 = New System.Windows.Forms.Label()
        Me.lblName8 = New System.Windows.Forms.Label()
        Me.lblB7 = New System.Windows.Forms.Label()
        Me.lblE7 = New System.Windows.Forms.Label()
        Me.lblF1F3_7 = New System.Windows.Forms.Label()
        Me.lblF1F2_7 = New System.Windows.Forms.Label()
        Me.lblF3_7 = New System.Windows.Forms.Label()
        Me.lblF2_7 = New System.Windows.Forms.Label()
        Me.lblF1_7 = New System.Windows.Forms.Label()
        Me.lblName7 = New System.Windows.Forms.Label()
        Me.lblB6 = New System.Windows.Forms.Label()
        Me.lblE6 = New System.Windows.Forms.Label()
        Me.lblF1F3_6 = New System.Windows.Forms.Label()
        Me.lblF1F2_6 = New System.Windows.Forms.Label()
        Me.lblF3_6 = New System.Windows.Forms.Label()
        Me.lblF2_6 = New System.Windows.Forms.Label()
        Me.lblF1_6 = New System.Windows.Forms.Label()
        Me.lblName6 = New System.Windows.Forms.Label()
        Me.lblB5 = New System.Windows.Forms.Label()
        Me.lblE5 = New System.Windows.Forms.Label()
        Me.lblF1F3_5 = New System.Windows.Forms.Label()
        Me.lblF1F2_5 = New System.Windows.Forms.Label()
        Me.lblF3_5 = New System.Windows.Forms.Label()
        Me.lblF2_5 = New System.Windows.Forms.Label()
        Me.lblF1_5 = New System.Windows.Forms.Label()
        Me.lblName5 = New System.Windows.Forms.Label()
        Me.lblB4 = New System.Windows.Forms.Label()
        Me.lblE4 = New System.Windows.Forms.Label()
        Me.lblF1F3_4 = New System.Windows.Forms.Label()
        Me.lblF1F2_4 = New System.Windows.Forms.Label()
        Me.lblF3_4 = New System.Windows.Forms.Label()
        Me.lblF2_4 = New System.Windows.Forms.Label()
        Me.lblF1_4 = New System.Windows.Forms.Label()
        Me.lblName4 = New System.Windows.Forms.Label()
        Me.lblB3 = New System.Windows.Forms.Label()
        Me.lblE3 = New System.Windows.Forms.Label()
        Me.lblF1F3_3 = New System.Windows.Forms.Label()
        Me.lblF1F2_3 = New System.Windows.Forms.Label()
        Me.lblF3_3 = New System.Windows.Forms.Label()
        Me.lblF2_3 = New System.Windows.Forms.Label()
        Me.lblF1_3 = New System.Windows.Forms.Label()
        Me.lblName3 = New System.Windows.Forms.Label()
        Me.lblB2 = New System.Windows.Forms.Label()
        Me.lblE2 = New System.Windows.Forms.Label()
        Me.lblF1F3_2 = New System.Windows.Forms.Label()
        Me.lblF1F2_2 = New System.Windows.Forms.Label()
        Me.lblF3_2 = New System.Windows.Forms.Label()
        Me.lblF2_2 = New System.Windows.Forms.Label()
        Me.lblF1_2 = New System.Windows.Forms.Label()
        Me.lblName2 = New System.Windows.Forms.Label()
        Me.lblB1 = New System.Windows.Forms.Label()
        Me.lblE1 = New System.Windows.Forms.Label()
        Me.lblF1F3_1 = New System.Windows.Forms.Label()
        Me.lblF1F2_1 = New System.Windows.Forms.Label()
        Me.lblF3_1 = New System.Windows.Forms.Label()
        Me.lblF2_1 = New System.Windows.Forms.Label()
        Me.lblF1_1 = New System.Windows.Forms.Label()
        Me.lblName1 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblB0 = New System.Windows.Forms.Label()
        Me.lblE0 = New System.Windows.Forms.Label()
        Me.lblF1F3_0 = New System.Windows.Forms.Label()
        Me.lblF1F2_0 = New System.Windows.Forms.Label()
        Me.lblF3_0 = New System.Windows.Forms.Label()
        Me.lblF2_0 = New System.Windows.Forms.Label()
        Me.lblF1_0 = New System.Windows.Forms.Label()
        Me.lblName0 = New System.Windows.Forms.Label()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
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
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cmdPrint
        '
        Me.cmdPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdPrint.Location = New System.Drawing.Point(389, 407)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(109, 32)
        Me.cmdPrint.TabIndex = 236
        Me.cmdPrint.Text = "印    刷"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'cmdReturn
        '
        Me.cmdReturn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdReturn.Location = New System.Drawing.Point(525, 407)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.Size = New System.Drawing.Size(109, 32)
        Me.cmdReturn.TabIndex = 235
        Me.cmdReturn.Text = "戻    る"
        Me.cmdReturn.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(429, 370)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(71, 11)
        Me.Label34.TabIndex = 233
        Me.Label34.Text = "F1/F3 < 0.7"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(347, 370)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(71, 11)
        Me.Label33.TabIndex = 232
        Me.Label33.Text = "F1/F2 < 0.7"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(8, 374)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(71, 15)
        Me.Label113.TabIndex = 231
        Me.Label113.Text = "許容範囲"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB8
        '
        Me.lblB8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblB8.Location = New System.Drawing.Point(596, 338)
        Me.lblB8.Name = "lblB8"
        Me.lblB8.Size = New System.Drawing.Size(49, 16)
        Me.lblB8.TabIndex = 230
        Me.lblB8.Text = "99.9"
        Me.lblB8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblE8
        '
        Me.lblE8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblE8.Location = New System.Drawing.Point(516, 338)
        Me.lblE8.Name = "lblE8"
        Me.lblE8.Size = New System.Drawing.Size(57, 16)
        Me.lblE8.TabIndex = 229
        Me.lblE8.Text = "999.99"
        Me.lblE8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1F3_8
        '
        Me.lblF1F3_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1F3_8.Location = New System.Drawing.Point(424, 338)
        Me.lblF1F3_8.Name = "lblF1F3_8"
        Me.lblF1F3_8.Size = New System.Drawing.Size(61, 16)
        Me.lblF1F3_8.TabIndex = 227
        Me.lblF1F3_8.Text = "99.9"
        Me.lblF1F3_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1F2_8
        '
        Me.lblF1F2_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1F2_8.Location = New System.Drawing.Point(346, 338)
        Me.lblF1F2_8.Name = "lblF1F2_8"
        Me.lblF1F2_8.Size = New System.Drawing.Size(58, 16)
        Me.lblF1F2_8.TabIndex = 226
        Me.lblF1F2_8.Text = "99.9"
        Me.lblF1F2_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF3_8
        '
        Me.lblF3_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF3_8.Location = New System.Drawing.Point(271, 338)
        Me.lblF3_8.Name = "lblF3_8"
        Me.lblF3_8.Size = New System.Drawing.Size(54, 16)
        Me.lblF3_8.TabIndex = 225
        Me.lblF3_8.Text = "99.9"
        Me.lblF3_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF2_8
        '
        Me.lblF2_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF2_8.Location = New System.Drawing.Point(191, 338)
        Me.lblF2_8.Name = "lblF2_8"
        Me.lblF2_8.Size = New System.Drawing.Size(55, 16)
        Me.lblF2_8.TabIndex = 224
        Me.lblF2_8.Text = "999.9"
        Me.lblF2_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1_8
        '
        Me.lblF1_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1_8.Location = New System.Drawing.Point(99, 338)
        Me.lblF1_8.Name = "lblF1_8"
        Me.lblF1_8.Size = New System.Drawing.Size(61, 16)
        Me.lblF1_8.TabIndex = 223
        Me.lblF1_8.Text = "999.9"
        Me.lblF1_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName8
        '
        Me.lblName8.AutoSize = True
        Me.lblName8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName8.Location = New System.Drawing.Point(13, 338)
        Me.lblName8.Name = "lblName8"
        Me.lblName8.Size = New System.Drawing.Size(63, 15)
        Me.lblName8.TabIndex = 221
        Me.lblName8.Text = "1 MB05B"
        '
        'lblB7
        '
        Me.lblB7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblB7.Location = New System.Drawing.Point(596, 306)
        Me.lblB7.Name = "lblB7"
        Me.lblB7.Size = New System.Drawing.Size(49, 16)
        Me.lblB7.TabIndex = 220
        Me.lblB7.Text = "99.9"
        Me.lblB7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblE7
        '
        Me.lblE7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblE7.Location = New System.Drawing.Point(516, 306)
        Me.lblE7.Name = "lblE7"
        Me.lblE7.Size = New System.Drawing.Size(57, 16)
        Me.lblE7.TabIndex = 219
        Me.lblE7.Text = "999.99"
        Me.lblE7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1F3_7
        '
        Me.lblF1F3_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1F3_7.Location = New System.Drawing.Point(424, 306)
        Me.lblF1F3_7.Name = "lblF1F3_7"
        Me.lblF1F3_7.Size = New System.Drawing.Size(61, 16)
        Me.lblF1F3_7.TabIndex = 217
        Me.lblF1F3_7.Text = "99.9"
        Me.lblF1F3_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1F2_7
        '
        Me.lblF1F2_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1F2_7.Location = New System.Drawing.Point(346, 306)
        Me.lblF1F2_7.Name = "lblF1F2_7"
        Me.lblF1F2_7.Size = New System.Drawing.Size(58, 16)
        Me.lblF1F2_7.TabIndex = 216
        Me.lblF1F2_7.Text = "99.9"
        Me.lblF1F2_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF3_7
        '
        Me.lblF3_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF3_7.Location = New System.Drawing.Point(271, 306)
        Me.lblF3_7.Name = "lblF3_7"
        Me.lblF3_7.Size = New System.Drawing.Size(54, 16)
        Me.lblF3_7.TabIndex = 215
        Me.lblF3_7.Text = "99.9"
        Me.lblF3_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF2_7
        '
        Me.lblF2_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF2_7.Location = New System.Drawing.Point(191, 306)
        Me.lblF2_7.Name = "lblF2_7"
        Me.lblF2_7.Size = New System.Drawing.Size(55, 16)
        Me.lblF2_7.TabIndex = 214
        Me.lblF2_7.Text = "999.9"
        Me.lblF2_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1_7
        '
        Me.lblF1_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1_7.Location = New System.Drawing.Point(99, 306)
        Me.lblF1_7.Name = "lblF1_7"
        Me.lblF1_7.Size = New System.Drawing.Size(61, 16)
        Me.lblF1_7.TabIndex = 213
        Me.lblF1_7.Text = "999.9"
        Me.lblF1_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName7
        '
        Me.lblName7.AutoSize = True
        Me.lblName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName7.Location = New System.Drawing.Point(13, 306)
        Me.lblName7.Name = "lblName7"
        Me.lblName7.Size = New System.Drawing.Size(63, 15)
        Me.lblName7.TabIndex = 211
        Me.lblName7.Text = "1 MB05B"
        '
        'lblB6
        '
        Me.lblB6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblB6.Location = New System.Drawing.Point(596, 274)
        Me.lblB6.Name = "lblB6"
        Me.lblB6.Size = New System.Drawing.Size(49, 16)
        Me.lblB6.TabIndex = 210
        Me.lblB6.Text = "99.9"
        Me.lblB6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblE6
        '
        Me.lblE6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblE6.Location = New System.Drawing.Point(516, 274)
        Me.lblE6.Name = "lblE6"
        Me.lblE6.Size = New System.Drawing.Size(57, 16)
        Me.lblE6.TabIndex = 209
        Me.lblE6.Text = "999.99"
        Me.lblE6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1F3_6
        '
        Me.lblF1F3_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1F3_6.Location = New System.Drawing.Point(424, 274)
        Me.lblF1F3_6.Name = "lblF1F3_6"
        Me.lblF1F3_6.Size = New System.Drawing.Size(61, 16)
        Me.lblF1F3_6.TabIndex = 207
        Me.lblF1F3_6.Text = "99.9"
        Me.lblF1F3_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1F2_6
        '
        Me.lblF1F2_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1F2_6.Location = New System.Drawing.Point(346, 274)
        Me.lblF1F2_6.Name = "lblF1F2_6"
        Me.lblF1F2_6.Size = New System.Drawing.Size(58, 16)
        Me.lblF1F2_6.TabIndex = 206
        Me.lblF1F2_6.Text = "99.9"
        Me.lblF1F2_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF3_6
        '
        Me.lblF3_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF3_6.Location = New System.Drawing.Point(271, 274)
        Me.lblF3_6.Name = "lblF3_6"
        Me.lblF3_6.Size = New System.Drawing.Size(54, 16)
        Me.lblF3_6.TabIndex = 205
        Me.lblF3_6.Text = "99.9"
        Me.lblF3_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF2_6
        '
        Me.lblF2_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF2_6.Location = New System.Drawing.Point(191, 274)
        Me.lblF2_6.Name = "lblF2_6"
        Me.lblF2_6.Size = New System.Drawing.Size(55, 16)
        Me.lblF2_6.TabIndex = 204
        Me.lblF2_6.Text = "999.9"
        Me.lblF2_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1_6
        '
        Me.lblF1_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1_6.Location = New System.Drawing.Point(99, 274)
        Me.lblF1_6.Name = "lblF1_6"
        Me.lblF1_6.Size = New System.Drawing.Size(61, 16)
        Me.lblF1_6.TabIndex = 203
        Me.lblF1_6.Text = "999.9"
        Me.lblF1_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName6
        '
        Me.lblName6.AutoSize = True
        Me.lblName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName6.Location = New System.Drawing.Point(13, 274)
        Me.lblName6.Name = "lblName6"
        Me.lblName6.Size = New System.Drawing.Size(63, 15)
        Me.lblName6.TabIndex = 201
        Me.lblName6.Text = "1 MB05B"
        '
        'lblB5
        '
        Me.lblB5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblB5.Location = New System.Drawing.Point(596, 242)
        Me.lblB5.Name = "lblB5"
        Me.lblB5.Size = New System.Drawing.Size(49, 16)
        Me.lblB5.TabIndex = 200
        Me.lblB5.Text = "99.9"
        Me.lblB5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblE5
        '
        Me.lblE5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblE5.Location = New System.Drawing.Point(516, 242)
        Me.lblE5.Name = "lblE5"
        Me.lblE5.Size = New System.Drawing.Size(57, 16)
        Me.lblE5.TabIndex = 199
        Me.lblE5.Text = "999.99"
        Me.lblE5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1F3_5
        '
        Me.lblF1F3_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1F3_5.Location = New System.Drawing.Point(424, 242)
        Me.lblF1F3_5.Name = "lblF1F3_5"
        Me.lblF1F3_5.Size = New System.Drawing.Size(61, 16)
        Me.lblF1F3_5.TabIndex = 197
        Me.lblF1F3_5.Text = "99.9"
        Me.lblF1F3_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1F2_5
        '
        Me.lblF1F2_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1F2_5.Location = New System.Drawing.Point(346, 242)
        Me.lblF1F2_5.Name = "lblF1F2_5"
        Me.lblF1F2_5.Size = New System.Drawing.Size(58, 16)
        Me.lblF1F2_5.TabIndex = 196
        Me.lblF1F2_5.Text = "99.9"
        Me.lblF1F2_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF3_5
        '
        Me.lblF3_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF3_5.Location = New System.Drawing.Point(271, 242)
        Me.lblF3_5.Name = "lblF3_5"
        Me.lblF3_5.Size = New System.Drawing.Size(54, 16)
        Me.lblF3_5.TabIndex = 195
        Me.lblF3_5.Text = "99.9"
        Me.lblF3_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF2_5
        '
        Me.lblF2_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF2_5.Location = New System.Drawing.Point(191, 242)
        Me.lblF2_5.Name = "lblF2_5"
        Me.lblF2_5.Size = New System.Drawing.Size(55, 16)
        Me.lblF2_5.TabIndex = 194
        Me.lblF2_5.Text = "999.9"
        Me.lblF2_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1_5
        '
        Me.lblF1_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1_5.Location = New System.Drawing.Point(99, 242)
        Me.lblF1_5.Name = "lblF1_5"
        Me.lblF1_5.Size = New System.Drawing.Size(61, 16)
        Me.lblF1_5.TabIndex = 193
        Me.lblF1_5.Text = "999.9"
        Me.lblF1_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName5
        '
        Me.lblName5.AutoSize = True
        Me.lblName5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName5.Location = New System.Drawing.Point(13, 242)
        Me.lblName5.Name = "lblName5"
        Me.lblName5.Size = New System.Drawing.Size(63, 15)
        Me.lblName5.TabIndex = 191
        Me.lblName5.Text = "1 MB05B"
        '
        'lblB4
        '
        Me.lblB4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblB4.Location = New System.Drawing.Point(596, 210)
        Me.lblB4.Name = "lblB4"
        Me.lblB4.Size = New System.Drawing.Size(49, 16)
        Me.lblB4.TabIndex = 190
        Me.lblB4.Text = "99.9"
        Me.lblB4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblE4
        '
        Me.lblE4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblE4.Location = New System.Drawing.Point(516, 210)
        Me.lblE4.Name = "lblE4"
        Me.lblE4.Size = New System.Drawing.Size(57, 16)
        Me.lblE4.TabIndex = 189
        Me.lblE4.Text = "999.99"
        Me.lblE4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1F3_4
        '
        Me.lblF1F3_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1F3_4.Location = New System.Drawing.Point(424, 210)
        Me.lblF1F3_4.Name = "lblF1F3_4"
        Me.lblF1F3_4.Size = New System.Drawing.Size(61, 16)
        Me.lblF1F3_4.TabIndex = 187
        Me.lblF1F3_4.Text = "99.9"
        Me.lblF1F3_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1F2_4
        '
        Me.lblF1F2_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1F2_4.Location = New System.Drawing.Point(346, 210)
        Me.lblF1F2_4.Name = "lblF1F2_4"
        Me.lblF1F2_4.Size = New System.Drawing.Size(58, 16)
        Me.lblF1F2_4.TabIndex = 186
        Me.lblF1F2_4.Text = "99.9"
        Me.lblF1F2_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF3_4
        '
        Me.lblF3_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF3_4.Location = New System.Drawing.Point(271, 210)
        Me.lblF3_4.Name = "lblF3_4"
        Me.lblF3_4.Size = New System.Drawing.Size(54, 16)
        Me.lblF3_4.TabIndex = 185
        Me.lblF3_4.Text = "99.9"
        Me.lblF3_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF2_4
        '
        Me.lblF2_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF2_4.Location = New System.Drawing.Point(191, 210)
        Me.lblF2_4.Name = "lblF2_4"
        Me.lblF2_4.Size = New System.Drawing.Size(55, 16)
        Me.lblF2_4.TabIndex = 184
        Me.lblF2_4.Text = "999.9"
        Me.lblF2_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1_4
        '
        Me.lblF1_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1_4.Location = New System.Drawing.Point(99, 210)
        Me.lblF1_4.Name = "lblF1_4"
        Me.lblF1_4.Size = New System.Drawing.Size(61, 16)
        Me.lblF1_4.TabIndex = 183
        Me.lblF1_4.Text = "999.9"
        Me.lblF1_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName4
        '
        Me.lblName4.AutoSize = True
        Me.lblName4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName4.Location = New System.Drawing.Point(13, 210)
        Me.lblName4.Name = "lblName4"
        Me.lblName4.Size = New System.Drawing.Size(63, 15)
        Me.lblName4.TabIndex = 181
        Me.lblName4.Text = "1 MB05B"
        '
        'lblB3
        '
        Me.lblB3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblB3.Location = New System.Drawing.Point(596, 178)
        Me.lblB3.Name = "lblB3"
        Me.lblB3.Size = New System.Drawing.Size(49, 16)
        Me.lblB3.TabIndex = 180
        Me.lblB3.Text = "99.9"
        Me.lblB3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblE3
        '
        Me.lblE3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblE3.Location = New System.Drawing.Point(516, 178)
        Me.lblE3.Name = "lblE3"
        Me.lblE3.Size = New System.Drawing.Size(57, 16)
        Me.lblE3.TabIndex = 179
        Me.lblE3.Text = "999.99"
        Me.lblE3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1F3_3
        '
        Me.lblF1F3_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1F3_3.Location = New System.Drawing.Point(424, 178)
        Me.lblF1F3_3.Name = "lblF1F3_3"
        Me.lblF1F3_3.Size = New System.Drawing.Size(61, 16)
        Me.lblF1F3_3.TabIndex = 177
        Me.lblF1F3_3.Text = "99.9"
        Me.lblF1F3_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1F2_3
        '
        Me.lblF1F2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1F2_3.Location = New System.Drawing.Point(346, 178)
        Me.lblF1F2_3.Name = "lblF1F2_3"
        Me.lblF1F2_3.Size = New System.Drawing.Size(58, 16)
        Me.lblF1F2_3.TabIndex = 176
        Me.lblF1F2_3.Text = "99.9"
        Me.lblF1F2_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF3_3
        '
        Me.lblF3_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF3_3.Location = New System.Drawing.Point(271, 178)
        Me.lblF3_3.Name = "lblF3_3"
        Me.lblF3_3.Size = New System.Drawing.Size(54, 16)
        Me.lblF3_3.TabIndex = 175
        Me.lblF3_3.Text = "99.9"
        Me.lblF3_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF2_3
        '
        Me.lblF2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF2_3.Location = New System.Drawing.Point(191, 178)
        Me.lblF2_3.Name = "lblF2_3"
        Me.lblF2_3.Size = New System.Drawing.Size(55, 16)
        Me.lblF2_3.TabIndex = 174
        Me.lblF2_3.Text = "999.9"
        Me.lblF2_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1_3
        '
        Me.lblF1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1_3.Location = New System.Drawing.Point(99, 178)
        Me.lblF1_3.Name = "lblF1_3"
        Me.lblF1_3.Size = New System.Drawing.Size(61, 16)
        Me.lblF1_3.TabIndex = 173
        Me.lblF1_3.Text = "999.9"
        Me.lblF1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName3
        '
        Me.lblName3.AutoSize = True
        Me.lblName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName3.Location = New System.Drawing.Point(13, 178)
        Me.lblName3.Name = "lblName3"
        Me.lblName3.Size = New System.Drawing.Size(63, 15)
        Me.lblName3.TabIndex = 171
        Me.lblName3.Text = "1 MB05B"
        '
        'lblB2
        '
        Me.lblB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblB2.Location = New System.Drawing.Point(596, 146)
        Me.lblB2.Name = "lblB2"
        Me.lblB2.Size = New System.Drawing.Size(49, 16)
        Me.lblB2.TabIndex = 170
        Me.lblB2.Text = "99.9"
        Me.lblB2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblE2
        '
        Me.lblE2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblE2.Location = New System.Drawing.Point(516, 146)
        Me.lblE2.Name = "lblE2"
        Me.lblE2.Size = New System.Drawing.Size(57, 16)
        Me.lblE2.TabIndex = 169
        Me.lblE2.Text = "999.99"
        Me.lblE2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1F3_2
        '
        Me.lblF1F3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1F3_2.Location = New System.Drawing.Point(424, 146)
        Me.lblF1F3_2.Name = "lblF1F3_2"
        Me.lblF1F3_2.Size = New System.Drawing.Size(61, 16)
        Me.lblF1F3_2.TabIndex = 167
        Me.lblF1F3_2.Text = "99.9"
        Me.lblF1F3_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1F2_2
        '
        Me.lblF1F2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1F2_2.Location = New System.Drawing.Point(346, 146)
        Me.lblF1F2_2.Name = "lblF1F2_2"
        Me.lblF1F2_2.Size = New System.Drawing.Size(58, 16)
        Me.lblF1F2_2.TabIndex = 166
        Me.lblF1F2_2.Text = "99.9"
        Me.lblF1F2_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF3_2
        '
        Me.lblF3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF3_2.Location = New System.Drawing.Point(271, 146)
        Me.lblF3_2.Name = "lblF3_2"
        Me.lblF3_2.Size = New System.Drawing.Size(54, 16)
        Me.lblF3_2.TabIndex = 165
        Me.lblF3_2.Text = "99.9"
        Me.lblF3_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF2_2
        '
        Me.lblF2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF2_2.Location = New System.Drawing.Point(191, 146)
        Me.lblF2_2.Name = "lblF2_2"
        Me.lblF2_2.Size = New System.Drawing.Size(55, 16)
        Me.lblF2_2.TabIndex = 164
        Me.lblF2_2.Text = "999.9"
        Me.lblF2_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1_2
        '
        Me.lblF1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1_2.Location = New System.Drawing.Point(99, 146)
        Me.lblF1_2.Name = "lblF1_2"
        Me.lblF1_2.Size = New System.Drawing.Size(61, 16)
        Me.lblF1_2.TabIndex = 163
        Me.lblF1_2.Text = "999.9"
        Me.lblF1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName2
        '
        Me.lblName2.AutoSize = True
        Me.lblName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName2.Location = New System.Drawing.Point(13, 146)
        Me.lblName2.Name = "lblName2"
        Me.lblName2.Size = New System.Drawing.Size(63, 15)
        Me.lblName2.TabIndex = 161
        Me.lblName2.Text = "1 MB05B"
        '
        'lblB1
        '
        Me.lblB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblB1.Location = New System.Drawing.Point(596, 114)
        Me.lblB1.Name = "lblB1"
        Me.lblB1.Size = New System.Drawing.Size(49, 16)
        Me.lblB1.TabIndex = 160
        Me.lblB1.Text = "99.9"
        Me.lblB1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblE1
        '
        Me.lblE1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblE1.Location = New System.Drawing.Point(516, 114)
        Me.lblE1.Name = "lblE1"
        Me.lblE1.Size = New System.Drawing.Size(57, 16)
        Me.lblE1.TabIndex = 159
        Me.lblE1.Text = "999.99"
        Me.lblE1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1F3_1
        '
        Me.lblF1F3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1F3_1.Location = New System.Drawing.Point(424, 114)
        Me.lblF1F3_1.Name = "lblF1F3_1"
        Me.lblF1F3_1.Size = New System.Drawing.Size(61, 16)
        Me.lblF1F3_1.TabIndex = 157
        Me.lblF1F3_1.Text = "99.9"
        Me.lblF1F3_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1F2_1
        '
        Me.lblF1F2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1F2_1.Location = New System.Drawing.Point(346, 114)
        Me.lblF1F2_1.Name = "lblF1F2_1"
        Me.lblF1F2_1.Size = New System.Drawing.Size(58, 16)
        Me.lblF1F2_1.TabIndex = 156
        Me.lblF1F2_1.Text = "99.9"
        Me.lblF1F2_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF3_1
        '
        Me.lblF3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF3_1.Location = New System.Drawing.Point(271, 114)
        Me.lblF3_1.Name = "lblF3_1"
        Me.lblF3_1.Size = New System.Drawing.Size(54, 16)
        Me.lblF3_1.TabIndex = 155
        Me.lblF3_1.Text = "99.9"
        Me.lblF3_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF2_1
        '
        Me.lblF2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF2_1.Location = New System.Drawing.Point(191, 114)
        Me.lblF2_1.Name = "lblF2_1"
        Me.lblF2_1.Size = New System.Drawing.Size(55, 16)
        Me.lblF2_1.TabIndex = 154
        Me.lblF2_1.Text = "999.9"
        Me.lblF2_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1_1
        '
        Me.lblF1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1_1.Location = New System.Drawing.Point(99, 114)
        Me.lblF1_1.Name = "lblF1_1"
        Me.lblF1_1.Size = New System.Drawing.Size(61, 16)
        Me.lblF1_1.TabIndex = 153
        Me.lblF1_1.Text = "999.9"
        Me.lblF1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName1
        '
        Me.lblName1.AutoSize = True
        Me.lblName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName1.Location = New System.Drawing.Point(13, 114)
        Me.lblName1.Name = "lblName1"
        Me.lblName1.Size = New System.Drawing.Size(63, 15)
        Me.lblName1.TabIndex = 151
        Me.lblName1.Text = "1 MB05B"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(428, 43)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(72, 16)
        Me.Label27.TabIndex = 142
        Me.Label27.Text = "F1/F3"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(272, 50)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 16)
        Me.Label22.TabIndex = 140
        Me.Label22.Text = "F3[Hz]"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(195, 50)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(55, 16)
        Me.Label23.TabIndex = 139
        Me.Label23.Text = "F2[Hz]"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(346, 43)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 16)
        Me.Label18.TabIndex = 138
        Me.Label18.Text = "F1/F2"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(266, 31)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 16)
        Me.Label19.TabIndex = 137
        Me.Label19.Text = "片方検出"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(187, 31)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 16)
        Me.Label20.TabIndex = 136
        Me.Label20.Text = "両方検出"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(387, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 15)
        Me.Label16.TabIndex = 134
        Me.Label16.Text = "周波数比"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(218, 6)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(87, 15)
        Me.Label15.TabIndex = 133
        Me.Label15.Text = "共振周波数"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(93, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(87, 16)
        Me.Label11.TabIndex = 129
        Me.Label11.Text = "励振周波数"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB0
        '
        Me.lblB0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblB0.Location = New System.Drawing.Point(596, 82)
        Me.lblB0.Name = "lblB0"
        Me.lblB0.Size = New System.Drawing.Size(49, 16)
        Me.lblB0.TabIndex = 128
        Me.lblB0.Text = "99.9"
        Me.lblB0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblE0
        '
        Me.lblE0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblE0.Location = New System.Drawing.Point(516, 82)
        Me.lblE0.Name = "lblE0"
        Me.lblE0.Size = New System.Drawing.Size(57, 16)
        Me.lblE0.TabIndex = 127
        Me.lblE0.Text = "999.99"
        Me.lblE0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1F3_0
        '
        Me.lblF1F3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1F3_0.Location = New System.Drawing.Point(424, 82)
        Me.lblF1F3_0.Name = "lblF1F3_0"
        Me.lblF1F3_0.Size = New System.Drawing.Size(61, 16)
        Me.lblF1F3_0.TabIndex = 125
        Me.lblF1F3_0.Text = "99.9"
        Me.lblF1F3_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1F2_0
        '
        Me.lblF1F2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1F2_0.Location = New System.Drawing.Point(346, 82)
        Me.lblF1F2_0.Name = "lblF1F2_0"
        Me.lblF1F2_0.Size = New System.Drawing.Size(58, 16)
        Me.lblF1F2_0.TabIndex = 124
        Me.lblF1F2_0.Text = "99.9"
        Me.lblF1F2_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF3_0
        '
        Me.lblF3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF3_0.Location = New System.Drawing.Point(271, 82)
        Me.lblF3_0.Name = "lblF3_0"
        Me.lblF3_0.Size = New System.Drawing.Size(54, 16)
        Me.lblF3_0.TabIndex = 123
        Me.lblF3_0.Text = "99.9"
        Me.lblF3_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF2_0
        '
        Me.lblF2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF2_0.Location = New System.Drawing.Point(191, 82)
        Me.lblF2_0.Name = "lblF2_0"
        Me.lblF2_0.Size = New System.Drawing.Size(55, 16)
        Me.lblF2_0.TabIndex = 122
        Me.lblF2_0.Text = "999.9"
        Me.lblF2_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblF1_0
        '
        Me.lblF1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1_0.Location = New System.Drawing.Point(99, 82)
        Me.lblF1_0.Name = "lblF1_0"
        Me.lblF1_0.Size = New System.Drawing.Size(61, 16)
        Me.lblF1_0.TabIndex = 121
        Me.lblF1_0.Text = "999.9"
        Me.lblF1_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName0
        '
        Me.lblName0.AutoSize = True
        Me.lblName0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName0.Location = New System.Drawing.Point(13, 82)
        Me.lblName0.Name = "lblName0"
        Me.lblName0.Size = New System.Drawing.Size(63, 15)
        Me.lblName0.TabIndex = 119
        Me.lblName0.Text = "1 MB05B"
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 87
        Me.LineShape1.X2 = 87
        Me.LineShape1.Y1 = 0
        Me.LineShape1.Y2 = 400
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.rect_shp8, Me.rect_shp7, Me.rect_shp6, Me.rect_shp5, Me.rect_shp4, Me.rect_shp3, Me.rect_shp2, Me.rect_shp1, Me.rect_shp0, Me.LineShape14, Me.LineShape13, Me.LineShape12, Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape6, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(661, 441)
        Me.ShapeContainer1.TabIndex = 237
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
        'LineShape14
        '
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 0
        Me.LineShape14.X2 = 660
        Me.LineShape14.Y1 = 400
        Me.LineShape14.Y2 = 400
        '
        'LineShape13
        '
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 0
        Me.LineShape13.X2 = 660
        Me.LineShape13.Y1 = 362
        Me.LineShape13.Y2 = 362
        '
        'LineShape12
        '
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 0
        Me.LineShape12.X2 = 0
        Me.LineShape12.Y1 = 0
        Me.LineShape12.Y2 = 401
        '
        'LineShape11
        '
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 0
        Me.LineShape11.X2 = 660
        Me.LineShape11.Y1 = 0
        Me.LineShape11.Y2 = 0
        '
        'LineShape10
        '
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 582
        Me.LineShape10.X2 = 582
        Me.LineShape10.Y1 = 0
        Me.LineShape10.Y2 = 400
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 660
        Me.LineShape9.X2 = 660
        Me.LineShape9.Y1 = 0
        Me.LineShape9.Y2 = 400
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 504
        Me.LineShape8.X2 = 504
        Me.LineShape8.Y1 = 0
        Me.LineShape8.Y2 = 400
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 422
        Me.LineShape7.X2 = 422
        Me.LineShape7.Y1 = 26
        Me.LineShape7.Y2 = 400
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 340
        Me.LineShape5.X2 = 340
        Me.LineShape5.Y1 = 0
        Me.LineShape5.Y2 = 400
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 260
        Me.LineShape4.X2 = 260
        Me.LineShape4.Y1 = 26
        Me.LineShape4.Y2 = 400
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 0
        Me.LineShape3.X2 = 660
        Me.LineShape3.Y1 = 69
        Me.LineShape3.Y2 = 69
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 180
        Me.LineShape2.X2 = 180
        Me.LineShape2.Y1 = 0
        Me.LineShape2.Y2 = 400
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 181
        Me.LineShape6.X2 = 504
        Me.LineShape6.Y1 = 25
        Me.LineShape6.Y2 = 25
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(108, 42)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 16)
        Me.Label13.TabIndex = 131
        Me.Label13.Text = "F1[Hz]"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(512, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 16)
        Me.Label1.TabIndex = 239
        Me.Label1.Text = "ε[μｍ]"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(516, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 15)
        Me.Label2.TabIndex = 238
        Me.Label2.Text = "偏心量"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(586, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 16)
        Me.Label3.TabIndex = 241
        Me.Label3.Text = "ΔF[kgf]"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(594, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 15)
        Me.Label4.TabIndex = 240
        Me.Label4.Text = "偏心力"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmResult2
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(661, 441)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdReturn)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.lblB8)
        Me.Controls.Add(Me.lblE8)
        Me.Controls.Add(Me.lblF1F3_8)
        Me.Controls.Add(Me.lblF1F2_8)
        Me.Controls.Add(Me.lblF3_8)
        Me.Controls.Add(Me.lblF2_8)
        Me.Controls.Add(Me.lblF1_8)
        Me.Controls.Add(Me.lblName8)
        Me.Controls.Add(Me.lblB7)
        Me.Controls.Add(Me.lblE7)
        Me.Controls.Add(Me.lblF1F3_7)
        Me.Controls.Add(Me.lblF1F2_7)
        Me.Controls.Add(Me.lblF3_7)
        Me.Controls.Add(Me.lblF2_7)
        Me.Controls.Add(Me.lblF1_7)
        Me.Controls.Add(Me.lblName7)
        Me.Controls.Add(Me.lblB6)
        Me.Controls.Add(Me.lblE6)
        Me.Controls.Add(Me.lblF1F3_6)
        Me.Controls.Add(Me.lblF1F2_6)
        Me.Controls.Add(Me.lblF3_6)
        Me.Controls.Add(Me.lblF2_6)
        Me.Controls.Add(Me.lblF1_6)
        Me.Controls.Add(Me.lblName6)
        Me.Controls.Add(Me.lblB5)
        Me.Controls.Add(Me.lblE5)
        Me.Controls.Add(Me.lblF1F3_5)
        Me.Controls.Add(Me.lblF1F2_5)
        Me.Controls.Add(Me.lblF3_5)
        Me.Controls.Add(Me.lblF2_5)
        Me.Controls.Add(Me.lblF1_5)
        Me.Controls.Add(Me.lblName5)
        Me.Controls.Add(Me.lblB4)
        Me.Controls.Add(Me.lblE4)
        Me.Controls.Add(Me.lblF1F3_4)
        Me.Controls.Add(Me.lblF1F2_4)
        Me.Controls.Add(Me.lblF3_4)
        Me.Controls.Add(Me.lblF2_4)
        Me.Controls.Add(Me.lblF1_4)
        Me.Controls.Add(Me.lblName4)
        Me.Controls.Add(Me.lblB3)
        Me.Controls.Add(Me.lblE3)
        Me.Controls.Add(Me.lblF1F3_3)
        Me.Controls.Add(Me.lblF1F2_3)
        Me.Controls.Add(Me.lblF3_3)
        Me.Controls.Add(Me.lblF2_3)
        Me.Controls.Add(Me.lblF1_3)
        Me.Controls.Add(Me.lblName3)
        Me.Controls.Add(Me.lblB2)
        Me.Controls.Add(Me.lblE2)
        Me.Controls.Add(Me.lblF1F3_2)
        Me.Controls.Add(Me.lblF1F2_2)
        Me.Controls.Add(Me.lblF3_2)
        Me.Controls.Add(Me.lblF2_2)
        Me.Controls.Add(Me.lblF1_2)
        Me.Controls.Add(Me.lblName2)
        Me.Controls.Add(Me.lblB1)
        Me.Controls.Add(Me.lblE1)
        Me.Controls.Add(Me.lblF1F3_1)
        Me.Controls.Add(Me.lblF1F2_1)
        Me.Controls.Add(Me.lblF3_1)
        Me.Controls.Add(Me.lblF2_1)
        Me.Controls.Add(Me.lblF1_1)
        Me.Controls.Add(Me.lblName1)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblB0)
        Me.Controls.Add(Me.lblE0)
        Me.Controls.Add(Me.lblF1F3_0)
        Me.Controls.Add(Me.lblF1F2_0)
        Me.Controls.Add(Me.lblF3_0)
        Me.Controls.Add(Me.lblF2_0)
        Me.Controls.Add(Me.lblF1_0)
        Me.Controls.Add(Me.lblName0)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmResult2"
        Me.Text = "選定結果2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdReturn As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents lblB8 As System.Windows.Forms.Label
    Friend WithEvents lblE8 As System.Windows.Forms.Label
    Friend WithEvents lblF1F3_8 As System.Windows.Forms.Label
    Friend WithEvents lblF1F2_8 As System.Windows.Forms.Label
    Friend WithEvents lblF3_8 As System.Windows.Forms.Label
    Friend WithEvents lblF2_8 As System.Windows.Forms.Label
    Friend WithEvents lblF1_8 As System.Windows.Forms.Label
    Friend WithEvents lblName8 As System.Windows.Forms.Label
    Friend WithEvents lblB7 As System.Windows.Forms.Label
    Friend WithEvents lblE7 As System.Windows.Forms.Label
    Friend WithEvents lblF1F3_7 As System.Windows.Forms.Label
    Friend WithEvents lblF1F2_7 As System.Windows.Forms.Label
    Friend WithEvents lblF3_7 As System.Windows.Forms.Label
    Friend WithEvents lblF2_7 As System.Windows.Forms.Label
    Friend WithEvents lblF1_7 As System.Windows.Forms.Label
    Friend WithEvents lblName7 As System.Windows.Forms.Label
    Friend WithEvents lblB6 As System.Windows.Forms.Label
    Friend WithEvents lblE6 As System.Windows.Forms.Label
    Friend WithEvents lblF1F3_6 As System.Windows.Forms.Label
    Friend WithEvents lblF1F2_6 As System.Windows.Forms.Label
    Friend WithEvents lblF3_6 As System.Windows.Forms.Label
    Friend WithEvents lblF2_6 As System.Windows.Forms.Label
    Friend WithEvents lblF1_6 As System.Windows.Forms.Label
    Friend WithEvents lblName6 As System.Windows.Forms.Label
    Friend WithEvents lblB5 As System.Windows.Forms.Label
    Friend WithEvents lblE5 As System.Windows.Forms.Label
    Friend WithEvents lblF1F3_5 As System.Windows.Forms.Label
    Friend WithEvents lblF1F2_5 As System.Windows.Forms.Label
    Friend WithEvents lblF3_5 As System.Windows.Forms.Label
    Friend WithEvents lblF2_5 As System.Windows.Forms.Label
    Friend WithEvents lblF1_5 As System.Windows.Forms.Label
    Friend WithEvents lblName5 As System.Windows.Forms.Label
    Friend WithEvents lblB4 As System.Windows.Forms.Label
    Friend WithEvents lblE4 As System.Windows.Forms.Label
    Friend WithEvents lblF1F3_4 As System.Windows.Forms.Label
    Friend WithEvents lblF1F2_4 As System.Windows.Forms.Label
    Friend WithEvents lblF3_4 As System.Windows.Forms.Label
    Friend WithEvents lblF2_4 As System.Windows.Forms.Label
    Friend WithEvents lblF1_4 As System.Windows.Forms.Label
    Friend WithEvents lblName4 As System.Windows.Forms.Label
    Friend WithEvents lblB3 As System.Windows.Forms.Label
    Friend WithEvents lblE3 As System.Windows.Forms.Label
    Friend WithEvents lblF1F3_3 As System.Windows.Forms.Label
    Friend WithEvents lblF1F2_3 As System.Windows.Forms.Label
    Friend WithEvents lblF3_3 As System.Windows.Forms.Label
    Friend WithEvents lblF2_3 As System.Windows.Forms.Label
    Friend WithEvents lblF1_3 As System.Windows.Forms.Label
    Friend WithEvents lblName3 As System.Windows.Forms.Label
    Friend WithEvents lblB2 As System.Windows.Forms.Label
    Friend WithEvents lblE2 As System.Windows.Forms.Label
    Friend WithEvents lblF1F3_2 As System.Windows.Forms.Label
    Friend WithEvents lblF1F2_2 As System.Windows.Forms.Label
    Friend WithEvents lblF3_2 As System.Windows.Forms.Label
    Friend WithEvents lblF2_2 As System.Windows.Forms.Label
    Friend WithEvents lblF1_2 As System.Windows.Forms.Label
    Friend WithEvents lblName2 As System.Windows.Forms.Label
    Friend WithEvents lblB1 As System.Windows.Forms.Label
    Friend WithEvents lblE1 As System.Windows.Forms.Label
    Friend WithEvents lblF1F3_1 As System.Windows.Forms.Label
    Friend WithEvents lblF1F2_1 As System.Windows.Forms.Label
    Friend WithEvents lblF3_1 As System.Windows.Forms.Label
    Friend WithEvents lblF2_1 As System.Windows.Forms.Label
    Friend WithEvents lblF1_1 As System.Windows.Forms.Label
    Friend WithEvents lblName1 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblB0 As System.Windows.Forms.Label
    Friend WithEvents lblE0 As System.Windows.Forms.Label
    Friend WithEvents lblF1F3_0 As System.Windows.Forms.Label
    Friend WithEvents lblF1F2_0 As System.Windows.Forms.Label
    Friend WithEvents lblF3_0 As System.Windows.Forms.Label
    Friend WithEvents lblF2_0 As System.Windows.Forms.Label
    Friend WithEvents lblF1_0 As System.Windows.Forms.Label
    Friend WithEvents lblName0 As System.Windows.Forms.Label
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents rect_shp8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
End Class
