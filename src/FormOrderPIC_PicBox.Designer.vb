<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrderPIC_PicBox
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PicturePictureBox = New System.Windows.Forms.PictureBox()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicturePictureBox
        '
        Me.PicturePictureBox.BackColor = System.Drawing.Color.White
        Me.PicturePictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PicturePictureBox.Name = "PicturePictureBox"
        Me.PicturePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicturePictureBox.TabIndex = 0
        Me.PicturePictureBox.TabStop = False
        '
        'FormOrderPIC_PicBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 450)
        Me.Controls.Add(Me.PicturePictureBox)
        Me.Name = "FormOrderPIC_PicBox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "图片"
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PicturePictureBox As System.Windows.Forms.PictureBox
End Class
