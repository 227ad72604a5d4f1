<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrderPIC_Config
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
        Me.CheckBoxNoColPic = New System.Windows.Forms.CheckBox()
        Me.CheckBoxExpOrderBuBarcode = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUse3Units = New System.Windows.Forms.CheckBox()
        Me.LabelLanguage = New System.Windows.Forms.Label()
        Me.ComboBoxLanguage = New System.Windows.Forms.ComboBox()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CheckBoxNoColPic
        '
        Me.CheckBoxNoColPic.AutoSize = True
        Me.CheckBoxNoColPic.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Order2010PIC_noColPic", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxNoColPic.Location = New System.Drawing.Point(20, 20)
        Me.CheckBoxNoColPic.Name = "CheckBoxNoColPic"
        Me.CheckBoxNoColPic.Size = New System.Drawing.Size(120, 16)
        Me.CheckBoxNoColPic.TabIndex = 0
        Me.CheckBoxNoColPic.Text = "订单显示图片列"
        '
        'CheckBoxExpOrderBuBarcode
        '
        Me.CheckBoxExpOrderBuBarcode.AutoSize = True
        Me.CheckBoxExpOrderBuBarcode.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ExpOrderBuBarcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxExpOrderBuBarcode.Location = New System.Drawing.Point(20, 50)
        Me.CheckBoxExpOrderBuBarcode.Name = "CheckBoxExpOrderBuBarcode"
        Me.CheckBoxExpOrderBuBarcode.Size = New System.Drawing.Size(120, 16)
        Me.CheckBoxExpOrderBuBarcode.TabIndex = 1
        Me.CheckBoxExpOrderBuBarcode.Text = "订单按条码排序"
        '
        'CheckBoxUse3Units
        '
        Me.CheckBoxUse3Units.AutoSize = True
        Me.CheckBoxUse3Units.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Use3Units", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxUse3Units.Location = New System.Drawing.Point(20, 80)
        Me.CheckBoxUse3Units.Name = "CheckBoxUse3Units"
        Me.CheckBoxUse3Units.Size = New System.Drawing.Size(120, 16)
        Me.CheckBoxUse3Units.TabIndex = 2
        Me.CheckBoxUse3Units.Text = "使用三种单位"
        '
        'LabelLanguage
        '
        Me.LabelLanguage.AutoSize = True
        Me.LabelLanguage.Location = New System.Drawing.Point(18, 113)
        Me.LabelLanguage.Name = "LabelLanguage"
        Me.LabelLanguage.Size = New System.Drawing.Size(41, 12)
        Me.LabelLanguage.TabIndex = 3
        Me.LabelLanguage.Text = "语言"
        '
        'ComboBoxLanguage
        '
        Me.ComboBoxLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxLanguage.FormattingEnabled = True
        Me.ComboBoxLanguage.Items.AddRange(New Object() {"中文", "Español (es-ES)"})
        Me.ComboBoxLanguage.Location = New System.Drawing.Point(80, 110)
        Me.ComboBoxLanguage.Name = "ComboBoxLanguage"
        Me.ComboBoxLanguage.Size = New System.Drawing.Size(140, 20)
        Me.ComboBoxLanguage.TabIndex = 4
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(145, 150)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 5
        Me.ButtonOK.Text = "确定"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'FormOrderPIC_Config
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(244, 190)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ComboBoxLanguage)
        Me.Controls.Add(Me.LabelLanguage)
        Me.Controls.Add(Me.CheckBoxUse3Units)
        Me.Controls.Add(Me.CheckBoxExpOrderBuBarcode)
        Me.Controls.Add(Me.CheckBoxNoColPic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormOrderPIC_Config"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "图片下单设置"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBoxNoColPic As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxExpOrderBuBarcode As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUse3Units As System.Windows.Forms.CheckBox
    Friend WithEvents LabelLanguage As System.Windows.Forms.Label
    Friend WithEvents ComboBoxLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
End Class
