<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExplanation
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExplanation))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdExplain1 = New System.Windows.Forms.Button()
        Me.cmdExplain2 = New System.Windows.Forms.Button()
        Me.cmdExplain3 = New System.Windows.Forms.Button()
        Me.cmdExplain4 = New System.Windows.Forms.Button()
        Me.cmdExplain5 = New System.Windows.Forms.Button()
        Me.cmdReturn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(338, 34)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "参照する項目のボタンを押してください。"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdExplain1
        '
        Me.cmdExplain1.Location = New System.Drawing.Point(31, 56)
        Me.cmdExplain1.Name = "cmdExplain1"
        Me.cmdExplain1.Size = New System.Drawing.Size(303, 37)
        Me.cmdExplain1.TabIndex = 1
        Me.cmdExplain1.Text = "１．概要"
        Me.cmdExplain1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExplain1.UseVisualStyleBackColor = True
        '
        'cmdExplain2
        '
        Me.cmdExplain2.Location = New System.Drawing.Point(31, 99)
        Me.cmdExplain2.Name = "cmdExplain2"
        Me.cmdExplain2.Size = New System.Drawing.Size(303, 37)
        Me.cmdExplain2.TabIndex = 2
        Me.cmdExplain2.Text = "２．本プログラムの使用法"
        Me.cmdExplain2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExplain2.UseVisualStyleBackColor = True
        '
        'cmdExplain3
        '
        Me.cmdExplain3.Location = New System.Drawing.Point(31, 142)
        Me.cmdExplain3.Name = "cmdExplain3"
        Me.cmdExplain3.Size = New System.Drawing.Size(303, 37)
        Me.cmdExplain3.TabIndex = 3
        Me.cmdExplain3.Text = "３．各画面の説明（用語、記号を含む）"
        Me.cmdExplain3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExplain3.UseVisualStyleBackColor = True
        '
        'cmdExplain4
        '
        Me.cmdExplain4.Location = New System.Drawing.Point(31, 185)
        Me.cmdExplain4.Name = "cmdExplain4"
        Me.cmdExplain4.Size = New System.Drawing.Size(303, 37)
        Me.cmdExplain4.TabIndex = 4
        Me.cmdExplain4.Text = "４．モデル例"
        Me.cmdExplain4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExplain4.UseVisualStyleBackColor = True
        '
        'cmdExplain5
        '
        Me.cmdExplain5.Location = New System.Drawing.Point(31, 228)
        Me.cmdExplain5.Name = "cmdExplain5"
        Me.cmdExplain5.Size = New System.Drawing.Size(303, 37)
        Me.cmdExplain5.TabIndex = 5
        Me.cmdExplain5.Text = "５．テンションセンサ詳細表"
        Me.cmdExplain5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExplain5.UseVisualStyleBackColor = True
        '
        'cmdReturn
        '
        Me.cmdReturn.Location = New System.Drawing.Point(31, 287)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.Size = New System.Drawing.Size(303, 37)
        Me.cmdReturn.TabIndex = 6
        Me.cmdReturn.Text = "戻    る"
        Me.cmdReturn.UseVisualStyleBackColor = True
        '
        'frmExplanation
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(364, 342)
        Me.Controls.Add(Me.cmdReturn)
        Me.Controls.Add(Me.cmdExplain5)
        Me.Controls.Add(Me.cmdExplain4)
        Me.Controls.Add(Me.cmdExplain3)
        Me.Controls.Add(Me.cmdExplain2)
        Me.Controls.Add(Me.cmdExplain1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmExplanation"
        Me.Text = "説明"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdExplain1 As System.Windows.Forms.Button
    Friend WithEvents cmdExplain2 As System.Windows.Forms.Button
    Friend WithEvents cmdExplain3 As System.Windows.Forms.Button
    Friend WithEvents cmdExplain4 As System.Windows.Forms.Button
    Friend WithEvents cmdExplain5 As System.Windows.Forms.Button
    Friend WithEvents cmdReturn As System.Windows.Forms.Button
End Class
