<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInit))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdSel1 = New System.Windows.Forms.Button()
        Me.cmdSel2 = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(21, 17)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(314, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "荷重に関する単位を選択してください。"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdSel1
        '
        Me.cmdSel1.Location = New System.Drawing.Point(22, 60)
        Me.cmdSel1.Name = "cmdSel1"
        Me.cmdSel1.Size = New System.Drawing.Size(89, 46)
        Me.cmdSel1.TabIndex = 1
        Me.cmdSel1.Text = "[Ｋｇｆ]"
        Me.cmdSel1.UseVisualStyleBackColor = True
        '
        'cmdSel2
        '
        Me.cmdSel2.Location = New System.Drawing.Point(126, 60)
        Me.cmdSel2.Name = "cmdSel2"
        Me.cmdSel2.Size = New System.Drawing.Size(89, 46)
        Me.cmdSel2.TabIndex = 2
        Me.cmdSel2.Text = "[Ｎ]"
        Me.cmdSel2.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(231, 60)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(89, 46)
        Me.cmdExit.TabIndex = 3
        Me.cmdExit.Text = "終了"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'frmInit
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(340, 118)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdSel2)
        Me.Controls.Add(Me.cmdSel1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmInit"
        Me.Text = "単位設定"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdSel1 As System.Windows.Forms.Button
    Friend WithEvents cmdSel2 As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
End Class
