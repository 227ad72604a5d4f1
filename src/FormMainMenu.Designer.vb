<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMainMenu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.图片下单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.图片墙下单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.订单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.客户ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.更新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel_Network = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.图片下单ToolStripMenuItem, Me.图片墙下单ToolStripMenuItem, Me.订单ToolStripMenuItem, Me.客户ToolStripMenuItem, Me.更新ToolStripMenuItem, Me.设置ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(584, 25)
        Me.MenuStrip1.TabIndex = 0
        '
        '图片下单ToolStripMenuItem
        '
        Me.图片下单ToolStripMenuItem.Name = "图片下单ToolStripMenuItem"
        Me.图片下单ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.图片下单ToolStripMenuItem.Text = "图片下单"
        '
        '图片墙下单ToolStripMenuItem
        '
        Me.图片墙下单ToolStripMenuItem.Name = "图片墙下单ToolStripMenuItem"
        Me.图片墙下单ToolStripMenuItem.Size = New System.Drawing.Size(80, 21)
        Me.图片墙下单ToolStripMenuItem.Text = "图片墙下单"
        '
        '订单ToolStripMenuItem
        '
        Me.订单ToolStripMenuItem.Name = "订单ToolStripMenuItem"
        Me.订单ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.订单ToolStripMenuItem.Text = "订单"
        '
        '客户ToolStripMenuItem
        '
        Me.客户ToolStripMenuItem.Name = "客户ToolStripMenuItem"
        Me.客户ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.客户ToolStripMenuItem.Text = "客户"
        '
        '更新ToolStripMenuItem
        '
        Me.更新ToolStripMenuItem.Name = "更新ToolStripMenuItem"
        Me.更新ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.更新ToolStripMenuItem.Text = "更新"
        '
        '设置ToolStripMenuItem
        '
        Me.设置ToolStripMenuItem.Name = "设置ToolStripMenuItem"
        Me.设置ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.设置ToolStripMenuItem.Text = "设置"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel_Network})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 240)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(584, 22)
        Me.StatusStrip1.TabIndex = 1
        '
        'ToolStripStatusLabel_Network
        '
        Me.ToolStripStatusLabel_Network.Name = "ToolStripStatusLabel_Network"
        Me.ToolStripStatusLabel_Network.Size = New System.Drawing.Size(32, 17)
        Me.ToolStripStatusLabel_Network.Text = "网络"
        '
        'FormMainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 262)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormMainMenu"
        Me.Text = "zalreVan 主菜单"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 图片下单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图片墙下单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 订单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 客户ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 更新ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel_Network As System.Windows.Forms.ToolStripStatusLabel
End Class
