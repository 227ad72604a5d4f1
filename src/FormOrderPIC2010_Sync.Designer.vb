<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrderPIC2010_Sync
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
        Me.LabelResult = New System.Windows.Forms.Label()
        Me.ButtonSync = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelResult
        '
        Me.LabelResult.Location = New System.Drawing.Point(12, 12)
        Me.LabelResult.Name = "LabelResult"
        Me.LabelResult.Size = New System.Drawing.Size(300, 80)
        Me.LabelResult.TabIndex = 0
        '
        'ButtonSync
        '
        Me.ButtonSync.Location = New System.Drawing.Point(237, 100)
        Me.ButtonSync.Name = "ButtonSync"
        Me.ButtonSync.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSync.TabIndex = 1
        Me.ButtonSync.Text = "更新"
        Me.ButtonSync.UseVisualStyleBackColor = True
        '
        'FormOrderPIC2010_Sync
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 135)
        Me.Controls.Add(Me.ButtonSync)
        Me.Controls.Add(Me.LabelResult)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormOrderPIC2010_Sync"
        Me.Text = "更新"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelResult As System.Windows.Forms.Label
    Friend WithEvents ButtonSync As System.Windows.Forms.Button
End Class
