<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInput
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

    Friend WithEvents cmdExplanation As System.Windows.Forms.Button
    Friend WithEvents opMethod10 As System.Windows.Forms.RadioButton
    Friend WithEvents opMethod11 As System.Windows.Forms.RadioButton
    Friend WithEvents opMethod20 As System.Windows.Forms.RadioButton
    Friend WithEvents opMethod21 As System.Windows.Forms.RadioButton
    Friend WithEvents opMethod30 As System.Windows.Forms.RadioButton
    Friend WithEvents opMethod31 As System.Windows.Forms.RadioButton
    Friend WithEvents cmdResult As System.Windows.Forms.Button
    Friend WithEvents cmdImage As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Picture1 As System.Windows.Forms.PictureBox
    Friend WithEvents frController As System.Windows.Forms.GroupBox
    Friend WithEvents opController0 As System.Windows.Forms.RadioButton
    Friend WithEvents opController1 As System.Windows.Forms.RadioButton
    Friend WithEvents frMethod3 As System.Windows.Forms.GroupBox
    Friend WithEvents frMethod2 As System.Windows.Forms.GroupBox
    Friend WithEvents frMethod1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTani9 As System.Windows.Forms.Label
    Friend WithEvents txtInput9 As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle9 As System.Windows.Forms.Label
    Friend WithEvents lblTani8 As System.Windows.Forms.Label
    Friend WithEvents txtInput8 As System.Windows.Forms.TextBox
    Friend WithEvents lblTani4 As System.Windows.Forms.Label
    Friend WithEvents lblTitle8 As System.Windows.Forms.Label
    Friend WithEvents lblTani7 As System.Windows.Forms.Label
    Friend WithEvents txtInput7 As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle7 As System.Windows.Forms.Label
    Friend WithEvents lblTani6 As System.Windows.Forms.Label
    Friend WithEvents txtInput6 As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle6 As System.Windows.Forms.Label
    Friend WithEvents lblTani5 As System.Windows.Forms.Label
    Friend WithEvents txtInput5 As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle5 As System.Windows.Forms.Label
    Friend WithEvents txtInput4 As System.Windows.Forms.TextBox
    Friend WithEvents frType As System.Windows.Forms.GroupBox
    Friend WithEvents opType0 As System.Windows.Forms.RadioButton
    Friend WithEvents opType1 As System.Windows.Forms.RadioButton
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtDate As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtMName As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtOrderNo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtFName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents frFulcrum As System.Windows.Forms.GroupBox
    Friend WithEvents opFulcrum0 As System.Windows.Forms.RadioButton
    Friend WithEvents opFulcrum1 As System.Windows.Forms.RadioButton
    Friend WithEvents lblTitle4 As System.Windows.Forms.Label
    Friend WithEvents lblTani3 As System.Windows.Forms.Label
    Friend WithEvents txtInput3 As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle3 As System.Windows.Forms.Label
    Friend WithEvents lblTani2 As System.Windows.Forms.Label
    Friend WithEvents txtInput2 As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle2 As System.Windows.Forms.Label
    Friend WithEvents lblTani1 As System.Windows.Forms.Label
    Friend WithEvents txtInput1 As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle1 As System.Windows.Forms.Label
    Friend WithEvents lblTani0 As System.Windows.Forms.Label
    Friend WithEvents txtInput0 As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle0 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents opType2 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    'Form は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInput))
        Me.cmdExplanation = New System.Windows.Forms.Button()
        Me.opMethod10 = New System.Windows.Forms.RadioButton()
        Me.opMethod11 = New System.Windows.Forms.RadioButton()
        Me.opMethod20 = New System.Windows.Forms.RadioButton()
        Me.opMethod21 = New System.Windows.Forms.RadioButton()
        Me.opMethod30 = New System.Windows.Forms.RadioButton()
        Me.opMethod31 = New System.Windows.Forms.RadioButton()
        Me.cmdResult = New System.Windows.Forms.Button()
        Me.cmdImage = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.frController = New System.Windows.Forms.GroupBox()
        Me.opController0 = New System.Windows.Forms.RadioButton()
        Me.opController1 = New System.Windows.Forms.RadioButton()
        Me.frMethod3 = New System.Windows.Forms.GroupBox()
        Me.frMethod2 = New System.Windows.Forms.GroupBox()
        Me.frMethod1 = New System.Windows.Forms.GroupBox()
        Me.lblTani9 = New System.Windows.Forms.Label()
        Me.txtInput9 = New System.Windows.Forms.TextBox()
        Me.lblTitle9 = New System.Windows.Forms.Label()
        Me.lblTani8 = New System.Windows.Forms.Label()
        Me.txtInput8 = New System.Windows.Forms.TextBox()
        Me.lblTani4 = New System.Windows.Forms.Label()
        Me.lblTitle8 = New System.Windows.Forms.Label()
        Me.lblTani7 = New System.Windows.Forms.Label()
        Me.txtInput7 = New System.Windows.Forms.TextBox()
        Me.lblTitle7 = New System.Windows.Forms.Label()
        Me.lblTani6 = New System.Windows.Forms.Label()
        Me.txtInput6 = New System.Windows.Forms.TextBox()
        Me.lblTitle6 = New System.Windows.Forms.Label()
        Me.lblTani5 = New System.Windows.Forms.Label()
        Me.txtInput5 = New System.Windows.Forms.TextBox()
        Me.lblTitle5 = New System.Windows.Forms.Label()
        Me.txtInput4 = New System.Windows.Forms.TextBox()
        Me.frType = New System.Windows.Forms.GroupBox()
        Me.opType2 = New System.Windows.Forms.RadioButton()
        Me.opType0 = New System.Windows.Forms.RadioButton()
        Me.opType1 = New System.Windows.Forms.RadioButton()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtDate = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtMName = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtOrderNo = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtFName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.frFulcrum = New System.Windows.Forms.GroupBox()
        Me.opFulcrum0 = New System.Windows.Forms.RadioButton()
        Me.opFulcrum1 = New System.Windows.Forms.RadioButton()
        Me.lblTitle4 = New System.Windows.Forms.Label()
        Me.lblTani3 = New System.Windows.Forms.Label()
        Me.txtInput3 = New System.Windows.Forms.TextBox()
        Me.lblTitle3 = New System.Windows.Forms.Label()
        Me.lblTani2 = New System.Windows.Forms.Label()
        Me.txtInput2 = New System.Windows.Forms.TextBox()
        Me.lblTitle2 = New System.Windows.Forms.Label()
        Me.lblTani1 = New System.Windows.Forms.Label()
        Me.txtInput1 = New System.Windows.Forms.TextBox()
        Me.lblTitle1 = New System.Windows.Forms.Label()
        Me.lblTani0 = New System.Windows.Forms.Label()
        Me.txtInput0 = New System.Windows.Forms.TextBox()
        Me.lblTitle0 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frController.SuspendLayout()
        Me.frMethod3.SuspendLayout()
        Me.frMethod2.SuspendLayout()
        Me.frMethod1.SuspendLayout()
        Me.frType.SuspendLayout()
        Me.frFulcrum.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdExplanation
        '
        Me.cmdExplanation.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.cmdExplanation.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdExplanation.Location = New System.Drawing.Point(554, 468)
        Me.cmdExplanation.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdExplanation.Name = "cmdExplanation"
        Me.cmdExplanation.Size = New System.Drawing.Size(92, 33)
        Me.cmdExplanation.TabIndex = 108
        Me.cmdExplanation.Text = "説明"
        Me.cmdExplanation.UseVisualStyleBackColor = True
        '
        'opMethod10
        '
        Me.opMethod10.AutoSize = True
        Me.opMethod10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opMethod10.Location = New System.Drawing.Point(25, 22)
        Me.opMethod10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.opMethod10.Name = "opMethod10"
        Me.opMethod10.Size = New System.Drawing.Size(57, 19)
        Me.opMethod10.TabIndex = 17
        Me.opMethod10.TabStop = True
        Me.opMethod10.Text = "両方"
        Me.opMethod10.UseVisualStyleBackColor = True
        '
        'opMethod11
        '
        Me.opMethod11.AutoSize = True
        Me.opMethod11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opMethod11.Location = New System.Drawing.Point(25, 46)
        Me.opMethod11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.opMethod11.Name = "opMethod11"
        Me.opMethod11.Size = New System.Drawing.Size(57, 19)
        Me.opMethod11.TabIndex = 16
        Me.opMethod11.TabStop = True
        Me.opMethod11.Text = "片方"
        Me.opMethod11.UseVisualStyleBackColor = True
        '
        'opMethod20
        '
        Me.opMethod20.AutoSize = True
        Me.opMethod20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opMethod20.Location = New System.Drawing.Point(20, 22)
        Me.opMethod20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.opMethod20.Name = "opMethod20"
        Me.opMethod20.Size = New System.Drawing.Size(57, 19)
        Me.opMethod20.TabIndex = 17
        Me.opMethod20.TabStop = True
        Me.opMethod20.Text = "片側"
        Me.opMethod20.UseVisualStyleBackColor = True
        '
        'opMethod21
        '
        Me.opMethod21.AutoSize = True
        Me.opMethod21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opMethod21.Location = New System.Drawing.Point(20, 46)
        Me.opMethod21.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.opMethod21.Name = "opMethod21"
        Me.opMethod21.Size = New System.Drawing.Size(57, 19)
        Me.opMethod21.TabIndex = 16
        Me.opMethod21.TabStop = True
        Me.opMethod21.Text = "単独"
        Me.opMethod21.UseVisualStyleBackColor = True
        '
        'opMethod30
        '
        Me.opMethod30.AutoSize = True
        Me.opMethod30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opMethod30.Location = New System.Drawing.Point(20, 22)
        Me.opMethod30.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.opMethod30.Name = "opMethod30"
        Me.opMethod30.Size = New System.Drawing.Size(57, 19)
        Me.opMethod30.TabIndex = 17
        Me.opMethod30.TabStop = True
        Me.opMethod30.Text = "両CH"
        Me.opMethod30.UseVisualStyleBackColor = True
        '
        'opMethod31
        '
        Me.opMethod31.AutoSize = True
        Me.opMethod31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opMethod31.Location = New System.Drawing.Point(20, 46)
        Me.opMethod31.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.opMethod31.Name = "opMethod31"
        Me.opMethod31.Size = New System.Drawing.Size(57, 19)
        Me.opMethod31.TabIndex = 16
        Me.opMethod31.TabStop = True
        Me.opMethod31.Text = "片CH"
        Me.opMethod31.UseVisualStyleBackColor = True
        '
        'cmdResult
        '
        Me.cmdResult.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.cmdResult.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdResult.Location = New System.Drawing.Point(554, 433)
        Me.cmdResult.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdResult.Name = "cmdResult"
        Me.cmdResult.Size = New System.Drawing.Size(92, 33)
        Me.cmdResult.TabIndex = 107
        Me.cmdResult.Text = "選定"
        Me.cmdResult.UseVisualStyleBackColor = True
        '
        'cmdImage
        '
        Me.cmdImage.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.cmdImage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdImage.Location = New System.Drawing.Point(433, 433)
        Me.cmdImage.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdImage.Name = "cmdImage"
        Me.cmdImage.Size = New System.Drawing.Size(113, 33)
        Me.cmdImage.TabIndex = 106
        Me.cmdImage.Text = "イメージ変更"
        Me.cmdImage.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(299, 83)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(93, 15)
        Me.Label27.TabIndex = 105
        Me.Label27.Text = "<イメージ>"
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.Color.White
        Me.Picture1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Picture1.Location = New System.Drawing.Point(344, 109)
        Me.Picture1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.Size = New System.Drawing.Size(300, 300)
        Me.Picture1.TabIndex = 104
        Me.Picture1.TabStop = False
        '
        'frController
        '
        Me.frController.Controls.Add(Me.opController0)
        Me.frController.Controls.Add(Me.opController1)
        Me.frController.Location = New System.Drawing.Point(296, 427)
        Me.frController.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.frController.Name = "frController"
        Me.frController.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.frController.Size = New System.Drawing.Size(129, 72)
        Me.frController.TabIndex = 103
        Me.frController.TabStop = False
        Me.frController.Text = "コントローラ"
        '
        'opController0
        '
        Me.opController0.AutoSize = True
        Me.opController0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opController0.Location = New System.Drawing.Point(14, 22)
        Me.opController0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.opController0.Name = "opController0"
        Me.opController0.Size = New System.Drawing.Size(105, 19)
        Me.opController0.TabIndex = 17
        Me.opController0.TabStop = True
        Me.opController0.Text = "TC680/920V"
        Me.opController0.UseVisualStyleBackColor = True
        '
        'opController1
        '
        Me.opController1.AutoSize = True
        Me.opController1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opController1.Location = New System.Drawing.Point(14, 46)
        Me.opController1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.opController1.Name = "opController1"
        Me.opController1.Size = New System.Drawing.Size(97, 19)
        Me.opController1.TabIndex = 16
        Me.opController1.TabStop = True
        Me.opController1.Text = "TM310/340"
        Me.opController1.UseVisualStyleBackColor = True
        '
        'frMethod3
        '
        Me.frMethod3.Controls.Add(Me.opMethod30)
        Me.frMethod3.Controls.Add(Me.opMethod31)
        Me.frMethod3.Location = New System.Drawing.Point(201, 427)
        Me.frMethod3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.frMethod3.Name = "frMethod3"
        Me.frMethod3.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.frMethod3.Size = New System.Drawing.Size(88, 72)
        Me.frMethod3.TabIndex = 102
        Me.frMethod3.TabStop = False
        '
        'frMethod2
        '
        Me.frMethod2.Controls.Add(Me.opMethod20)
        Me.frMethod2.Controls.Add(Me.opMethod21)
        Me.frMethod2.Location = New System.Drawing.Point(104, 427)
        Me.frMethod2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.frMethod2.Name = "frMethod2"
        Me.frMethod2.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.frMethod2.Size = New System.Drawing.Size(88, 72)
        Me.frMethod2.TabIndex = 101
        Me.frMethod2.TabStop = False
        '
        'frMethod1
        '
        Me.frMethod1.Controls.Add(Me.opMethod10)
        Me.frMethod1.Controls.Add(Me.opMethod11)
        Me.frMethod1.Location = New System.Drawing.Point(10, 427)
        Me.frMethod1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.frMethod1.Name = "frMethod1"
        Me.frMethod1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.frMethod1.Size = New System.Drawing.Size(88, 72)
        Me.frMethod1.TabIndex = 100
        Me.frMethod1.TabStop = False
        Me.frMethod1.Text = "検出方法"
        '
        'lblTani9
        '
        Me.lblTani9.AutoSize = True
        Me.lblTani9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTani9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTani9.Location = New System.Drawing.Point(278, 398)
        Me.lblTani9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTani9.Name = "lblTani9"
        Me.lblTani9.Size = New System.Drawing.Size(64, 16)
        Me.lblTani9.TabIndex = 99
        Me.lblTani9.Text = "[m/min]"
        '
        'txtInput9
        '
        Me.txtInput9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.txtInput9.Location = New System.Drawing.Point(206, 393)
        Me.txtInput9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtInput9.Name = "txtInput9"
        Me.txtInput9.Size = New System.Drawing.Size(66, 23)
        Me.txtInput9.TabIndex = 98
        '
        'lblTitle9
        '
        Me.lblTitle9.AutoSize = True
        Me.lblTitle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTitle9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitle9.Location = New System.Drawing.Point(15, 398)
        Me.lblTitle9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle9.Name = "lblTitle9"
        Me.lblTitle9.Size = New System.Drawing.Size(128, 16)
        Me.lblTitle9.TabIndex = 97
        Me.lblTitle9.Text = "ﾗｲﾝ速度[最大] V"
        '
        'lblTani8
        '
        Me.lblTani8.AutoSize = True
        Me.lblTani8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTani8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTani8.Location = New System.Drawing.Point(278, 371)
        Me.lblTani8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTani8.Name = "lblTani8"
        Me.lblTani8.Size = New System.Drawing.Size(40, 16)
        Me.lblTani8.TabIndex = 96
        Me.lblTani8.Text = "[kg]"
        '
        'txtInput8
        '
        Me.txtInput8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.txtInput8.Location = New System.Drawing.Point(206, 366)
        Me.txtInput8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtInput8.Name = "txtInput8"
        Me.txtInput8.Size = New System.Drawing.Size(66, 23)
        Me.txtInput8.TabIndex = 95
        '
        'lblTani4
        '
        Me.lblTani4.AutoSize = True
        Me.lblTani4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTani4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTani4.Location = New System.Drawing.Point(278, 263)
        Me.lblTani4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTani4.Name = "lblTani4"
        Me.lblTani4.Size = New System.Drawing.Size(40, 16)
        Me.lblTani4.TabIndex = 84
        Me.lblTani4.Text = "[°]"
        '
        'lblTitle8
        '
        Me.lblTitle8.AutoSize = True
        Me.lblTitle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTitle8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitle8.Location = New System.Drawing.Point(15, 371)
        Me.lblTitle8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle8.Name = "lblTitle8"
        Me.lblTitle8.Size = New System.Drawing.Size(184, 16)
        Me.lblTitle8.TabIndex = 94
        Me.lblTitle8.Text = "軸受重量[1軸あたり] Wp"
        '
        'lblTani7
        '
        Me.lblTani7.AutoSize = True
        Me.lblTani7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTani7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTani7.Location = New System.Drawing.Point(278, 344)
        Me.lblTani7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTani7.Name = "lblTani7"
        Me.lblTani7.Size = New System.Drawing.Size(40, 16)
        Me.lblTani7.TabIndex = 93
        Me.lblTani7.Text = "[mm]"
        '
        'txtInput7
        '
        Me.txtInput7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.txtInput7.Location = New System.Drawing.Point(206, 339)
        Me.txtInput7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtInput7.Name = "txtInput7"
        Me.txtInput7.Size = New System.Drawing.Size(66, 23)
        Me.txtInput7.TabIndex = 92
        '
        'lblTitle7
        '
        Me.lblTitle7.AutoSize = True
        Me.lblTitle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTitle7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitle7.Location = New System.Drawing.Point(15, 344)
        Me.lblTitle7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle7.Name = "lblTitle7"
        Me.lblTitle7.Size = New System.Drawing.Size(88, 16)
        Me.lblTitle7.TabIndex = 91
        Me.lblTitle7.Text = "軸受高さ h"
        '
        'lblTani6
        '
        Me.lblTani6.AutoSize = True
        Me.lblTani6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTani6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTani6.Location = New System.Drawing.Point(278, 317)
        Me.lblTani6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTani6.Name = "lblTani6"
        Me.lblTani6.Size = New System.Drawing.Size(40, 16)
        Me.lblTani6.TabIndex = 90
        Me.lblTani6.Text = "[mm]"
        '
        'txtInput6
        '
        Me.txtInput6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.txtInput6.Location = New System.Drawing.Point(206, 312)
        Me.txtInput6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtInput6.Name = "txtInput6"
        Me.txtInput6.Size = New System.Drawing.Size(66, 23)
        Me.txtInput6.TabIndex = 89
        '
        'lblTitle6
        '
        Me.lblTitle6.AutoSize = True
        Me.lblTitle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTitle6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitle6.Location = New System.Drawing.Point(15, 317)
        Me.lblTitle6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle6.Name = "lblTitle6"
        Me.lblTitle6.Size = New System.Drawing.Size(104, 16)
        Me.lblTitle6.TabIndex = 88
        Me.lblTitle6.Text = "ロール位置 l"
        '
        'lblTani5
        '
        Me.lblTani5.AutoSize = True
        Me.lblTani5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTani5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTani5.Location = New System.Drawing.Point(278, 290)
        Me.lblTani5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTani5.Name = "lblTani5"
        Me.lblTani5.Size = New System.Drawing.Size(40, 16)
        Me.lblTani5.TabIndex = 87
        Me.lblTani5.Text = "[°]"
        '
        'txtInput5
        '
        Me.txtInput5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.txtInput5.Location = New System.Drawing.Point(206, 284)
        Me.txtInput5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtInput5.Name = "txtInput5"
        Me.txtInput5.Size = New System.Drawing.Size(66, 23)
        Me.txtInput5.TabIndex = 86
        '
        'lblTitle5
        '
        Me.lblTitle5.AutoSize = True
        Me.lblTitle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTitle5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitle5.Location = New System.Drawing.Point(15, 290)
        Me.lblTitle5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle5.Name = "lblTitle5"
        Me.lblTitle5.Size = New System.Drawing.Size(80, 16)
        Me.lblTitle5.TabIndex = 85
        Me.lblTitle5.Text = "取付角 γ"
        '
        'txtInput4
        '
        Me.txtInput4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.txtInput4.Location = New System.Drawing.Point(206, 258)
        Me.txtInput4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtInput4.Name = "txtInput4"
        Me.txtInput4.Size = New System.Drawing.Size(66, 23)
        Me.txtInput4.TabIndex = 83
        '
        'frType
        '
        Me.frType.Controls.Add(Me.ComboBox1)
        Me.frType.Controls.Add(Me.opType2)
        Me.frType.Controls.Add(Me.opType0)
        Me.frType.Controls.Add(Me.opType1)
        Me.frType.Location = New System.Drawing.Point(7, 76)
        Me.frType.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.frType.Name = "frType"
        Me.frType.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.frType.Size = New System.Drawing.Size(169, 66)
        Me.frType.TabIndex = 68
        Me.frType.TabStop = False
        Me.frType.Text = "型式"
        '
        'opType2
        '
        Me.opType2.AutoSize = True
        Me.opType2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opType2.Location = New System.Drawing.Point(96, 41)
        Me.opType2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.opType2.Name = "opType2"
        Me.opType2.Size = New System.Drawing.Size(81, 19)
        Me.opType2.TabIndex = 18
        Me.opType2.TabStop = True
        Me.opType2.Text = "防爆型2"
        Me.opType2.UseVisualStyleBackColor = True
        Me.opType2.Visible = False
        '
        'opType0
        '
        Me.opType0.AutoSize = True
        Me.opType0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opType0.Location = New System.Drawing.Point(18, 19)
        Me.opType0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.opType0.Name = "opType0"
        Me.opType0.Size = New System.Drawing.Size(73, 19)
        Me.opType0.TabIndex = 17
        Me.opType0.TabStop = True
        Me.opType0.Text = "標準型"
        Me.opType0.UseVisualStyleBackColor = True
        Me.opType0.Visible = False
        '
        'opType1
        '
        Me.opType1.AutoSize = True
        Me.opType1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opType1.Location = New System.Drawing.Point(18, 42)
        Me.opType1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.opType1.Name = "opType1"
        Me.opType1.Size = New System.Drawing.Size(81, 19)
        Me.opType1.TabIndex = 16
        Me.opType1.TabStop = True
        Me.opType1.Text = "防爆型1"
        Me.opType1.UseVisualStyleBackColor = True
        Me.opType1.Visible = False
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtName.Location = New System.Drawing.Point(507, 41)
        Me.txtName.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(137, 22)
        Me.txtName.TabIndex = 67
        Me.txtName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(441, 45)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 66
        Me.Label6.Text = "作成者"
        '
        'txtDate
        '
        Me.txtDate.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDate.Location = New System.Drawing.Point(326, 41)
        Me.txtDate.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(98, 22)
        Me.txtDate.TabIndex = 65
        Me.txtDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(267, 45)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "作成日"
        '
        'txtMName
        '
        Me.txtMName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMName.Location = New System.Drawing.Point(114, 41)
        Me.txtMName.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtMName.Name = "txtMName"
        Me.txtMName.Size = New System.Drawing.Size(136, 22)
        Me.txtMName.TabIndex = 62
        Me.txtMName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(37, 45)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 16)
        Me.Label5.TabIndex = 61
        Me.Label5.Text = "機械名称"
        '
        'txtOrderNo
        '
        Me.txtOrderNo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOrderNo.Location = New System.Drawing.Point(464, 5)
        Me.txtOrderNo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtOrderNo.Name = "txtOrderNo"
        Me.txtOrderNo.Size = New System.Drawing.Size(178, 22)
        Me.txtOrderNo.TabIndex = 59
        Me.txtOrderNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(380, 8)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 58
        Me.Label4.Text = "Order No."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(303, 8)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 16)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "殿"
        '
        'txtFName
        '
        Me.txtFName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFName.Location = New System.Drawing.Point(114, 5)
        Me.txtFName.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtFName.Name = "txtFName"
        Me.txtFName.Size = New System.Drawing.Size(181, 22)
        Me.txtFName.TabIndex = 56
        Me.txtFName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(37, 7)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "客    先"
        '
        'frFulcrum
        '
        Me.frFulcrum.Controls.Add(Me.opFulcrum0)
        Me.frFulcrum.Controls.Add(Me.opFulcrum1)
        Me.frFulcrum.Location = New System.Drawing.Point(184, 76)
        Me.frFulcrum.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.frFulcrum.Name = "frFulcrum"
        Me.frFulcrum.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.frFulcrum.Size = New System.Drawing.Size(115, 66)
        Me.frFulcrum.TabIndex = 69
        Me.frFulcrum.TabStop = False
        Me.frFulcrum.Text = "支点"
        '
        'opFulcrum0
        '
        Me.opFulcrum0.AutoSize = True
        Me.opFulcrum0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opFulcrum0.Location = New System.Drawing.Point(18, 19)
        Me.opFulcrum0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.opFulcrum0.Name = "opFulcrum0"
        Me.opFulcrum0.Size = New System.Drawing.Size(65, 19)
        Me.opFulcrum0.TabIndex = 17
        Me.opFulcrum0.TabStop = True
        Me.opFulcrum0.Text = "右(R)"
        Me.opFulcrum0.UseVisualStyleBackColor = True
        '
        'opFulcrum1
        '
        Me.opFulcrum1.AutoSize = True
        Me.opFulcrum1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opFulcrum1.Location = New System.Drawing.Point(18, 42)
        Me.opFulcrum1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.opFulcrum1.Name = "opFulcrum1"
        Me.opFulcrum1.Size = New System.Drawing.Size(65, 19)
        Me.opFulcrum1.TabIndex = 16
        Me.opFulcrum1.TabStop = True
        Me.opFulcrum1.Text = "左(L)"
        Me.opFulcrum1.UseVisualStyleBackColor = True
        '
        'lblTitle4
        '
        Me.lblTitle4.AutoSize = True
        Me.lblTitle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTitle4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitle4.Location = New System.Drawing.Point(15, 263)
        Me.lblTitle4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle4.Name = "lblTitle4"
        Me.lblTitle4.Size = New System.Drawing.Size(96, 16)
        Me.lblTitle4.TabIndex = 82
        Me.lblTitle4.Text = "ラップ角 β"
        '
        'lblTani3
        '
        Me.lblTani3.AutoSize = True
        Me.lblTani3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTani3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTani3.Location = New System.Drawing.Point(278, 236)
        Me.lblTani3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTani3.Name = "lblTani3"
        Me.lblTani3.Size = New System.Drawing.Size(40, 16)
        Me.lblTani3.TabIndex = 81
        Me.lblTani3.Text = "[°]"
        '
        'txtInput3
        '
        Me.txtInput3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.txtInput3.Location = New System.Drawing.Point(206, 231)
        Me.txtInput3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtInput3.Name = "txtInput3"
        Me.txtInput3.Size = New System.Drawing.Size(66, 23)
        Me.txtInput3.TabIndex = 80
        '
        'lblTitle3
        '
        Me.lblTitle3.AutoSize = True
        Me.lblTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTitle3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitle3.Location = New System.Drawing.Point(15, 236)
        Me.lblTitle3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.Size = New System.Drawing.Size(96, 16)
        Me.lblTitle3.TabIndex = 79
        Me.lblTitle3.Text = "ラップ角 α"
        '
        'lblTani2
        '
        Me.lblTani2.AutoSize = True
        Me.lblTani2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTani2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTani2.Location = New System.Drawing.Point(278, 209)
        Me.lblTani2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTani2.Name = "lblTani2"
        Me.lblTani2.Size = New System.Drawing.Size(40, 16)
        Me.lblTani2.TabIndex = 78
        Me.lblTani2.Text = "[kg]"
        '
        'txtInput2
        '
        Me.txtInput2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.txtInput2.Location = New System.Drawing.Point(206, 203)
        Me.txtInput2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtInput2.Name = "txtInput2"
        Me.txtInput2.Size = New System.Drawing.Size(66, 23)
        Me.txtInput2.TabIndex = 77
        '
        'lblTitle2
        '
        Me.lblTitle2.AutoSize = True
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTitle2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitle2.Location = New System.Drawing.Point(15, 209)
        Me.lblTitle2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(112, 16)
        Me.lblTitle2.TabIndex = 76
        Me.lblTitle2.Text = "ロール重量 Wr"
        '
        'lblTani1
        '
        Me.lblTani1.AutoSize = True
        Me.lblTani1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTani1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTani1.Location = New System.Drawing.Point(278, 182)
        Me.lblTani1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTani1.Name = "lblTani1"
        Me.lblTani1.Size = New System.Drawing.Size(40, 16)
        Me.lblTani1.TabIndex = 75
        Me.lblTani1.Text = "[mm]"
        '
        'txtInput1
        '
        Me.txtInput1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.txtInput1.Location = New System.Drawing.Point(206, 176)
        Me.txtInput1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtInput1.Name = "txtInput1"
        Me.txtInput1.Size = New System.Drawing.Size(66, 23)
        Me.txtInput1.TabIndex = 74
        '
        'lblTitle1
        '
        Me.lblTitle1.AutoSize = True
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTitle1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitle1.Location = New System.Drawing.Point(15, 182)
        Me.lblTitle1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(88, 16)
        Me.lblTitle1.TabIndex = 73
        Me.lblTitle1.Text = "ロール径 d"
        '
        'lblTani0
        '
        Me.lblTani0.AutoSize = True
        Me.lblTani0.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTani0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTani0.Location = New System.Drawing.Point(278, 154)
        Me.lblTani0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTani0.Name = "lblTani0"
        Me.lblTani0.Size = New System.Drawing.Size(48, 16)
        Me.lblTani0.TabIndex = 72
        Me.lblTani0.Text = "[kgf]"
        '
        'txtInput0
        '
        Me.txtInput0.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.txtInput0.Location = New System.Drawing.Point(206, 149)
        Me.txtInput0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtInput0.Name = "txtInput0"
        Me.txtInput0.Size = New System.Drawing.Size(66, 23)
        Me.txtInput0.TabIndex = 71
        '
        'lblTitle0
        '
        Me.lblTitle0.AutoSize = True
        Me.lblTitle0.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.lblTitle0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitle0.Location = New System.Drawing.Point(15, 154)
        Me.lblTitle0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle0.Name = "lblTitle0"
        Me.lblTitle0.Size = New System.Drawing.Size(112, 16)
        Me.lblTitle0.TabIndex = 70
        Me.lblTitle0.Text = "テンション FS"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(659, 504)
        Me.ShapeContainer1.TabIndex = 109
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.BorderWidth = 2
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 28
        Me.LineShape2.X2 = 650
        Me.LineShape2.Y1 = 32
        Me.LineShape2.Y2 = 32
        '
        'LineShape1
        '
        Me.LineShape1.BorderWidth = 2
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 28
        Me.LineShape1.X2 = 650
        Me.LineShape1.Y1 = 68
        Me.LineShape1.Y2 = 68
        '
        'ComboBox1
        '
        Me.ComboBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"標準型", "防爆型旧製品", "防爆型現行品"})
        Me.ComboBox1.Location = New System.Drawing.Point(6, 22)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(156, 23)
        Me.ComboBox1.TabIndex = 20
        '
        'frmInput
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(659, 504)
        Me.Controls.Add(Me.cmdExplanation)
        Me.Controls.Add(Me.cmdResult)
        Me.Controls.Add(Me.cmdImage)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.frController)
        Me.Controls.Add(Me.frMethod3)
        Me.Controls.Add(Me.frMethod2)
        Me.Controls.Add(Me.frMethod1)
        Me.Controls.Add(Me.lblTani9)
        Me.Controls.Add(Me.txtInput9)
        Me.Controls.Add(Me.lblTitle9)
        Me.Controls.Add(Me.lblTani8)
        Me.Controls.Add(Me.txtInput8)
        Me.Controls.Add(Me.lblTani4)
        Me.Controls.Add(Me.lblTitle8)
        Me.Controls.Add(Me.lblTani7)
        Me.Controls.Add(Me.txtInput7)
        Me.Controls.Add(Me.lblTitle7)
        Me.Controls.Add(Me.lblTani6)
        Me.Controls.Add(Me.txtInput6)
        Me.Controls.Add(Me.lblTitle6)
        Me.Controls.Add(Me.lblTani5)
        Me.Controls.Add(Me.txtInput5)
        Me.Controls.Add(Me.lblTitle5)
        Me.Controls.Add(Me.txtInput4)
        Me.Controls.Add(Me.frType)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtDate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtMName)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtOrderNo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtFName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.frFulcrum)
        Me.Controls.Add(Me.lblTitle4)
        Me.Controls.Add(Me.lblTani3)
        Me.Controls.Add(Me.txtInput3)
        Me.Controls.Add(Me.lblTitle3)
        Me.Controls.Add(Me.lblTani2)
        Me.Controls.Add(Me.txtInput2)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTani1)
        Me.Controls.Add(Me.txtInput1)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.lblTani0)
        Me.Controls.Add(Me.txtInput0)
        Me.Controls.Add(Me.lblTitle0)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmInput"
        Me.Text = "MBテンションセンサ選定"
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frController.ResumeLayout(False)
        Me.frController.PerformLayout()
        Me.frMethod3.ResumeLayout(False)
        Me.frMethod3.PerformLayout()
        Me.frMethod2.ResumeLayout(False)
        Me.frMethod2.PerformLayout()
        Me.frMethod1.ResumeLayout(False)
        Me.frMethod1.PerformLayout()
        Me.frType.ResumeLayout(False)
        Me.frType.PerformLayout()
        Me.frFulcrum.ResumeLayout(False)
        Me.frFulcrum.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
