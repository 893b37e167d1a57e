<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExSub
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExSub))
        Me.txtDocument = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtDocument
        '
        Me.txtDocument.BackColor = System.Drawing.SystemColors.Window
        Me.txtDocument.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDocument.Location = New System.Drawing.Point(0, 0)
        Me.txtDocument.Multiline = True
        Me.txtDocument.Name = "txtDocument"
        Me.txtDocument.ReadOnly = True
        Me.txtDocument.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDocument.Size = New System.Drawing.Size(720, 480)
        Me.txtDocument.TabIndex = 0
        '
        'frmExSub
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(720, 480)
        Me.Controls.Add(Me.txtDocument)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmExSub"
        Me.Text = "説明"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDocument As System.Windows.Forms.TextBox
End Class
