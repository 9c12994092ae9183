<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDoshitsuT2
    Inherits DaikaHyoCalcPlugin.FormEx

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
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbDoshitsu = New DaikaHyoCalcPlugin.ucComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.numLength = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.btnOK = New DaikaHyoCalcPlugin.ucButton
        Me.btnCancel = New DaikaHyoCalcPlugin.ucButton
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "土質"
        '
        'cmbDoshitsu
        '
        Me.cmbDoshitsu.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDoshitsu.Location = New System.Drawing.Point(80, 12)
        Me.cmbDoshitsu.Name = "cmbDoshitsu"
        Me.cmbDoshitsu.Size = New System.Drawing.Size(220, 19)
        Me.cmbDoshitsu.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "厚さ(m)"
        '
        'numLength
        '
        Me.numLength.Location = New System.Drawing.Point(80, 42)
        Me.numLength.Name = "numLength"
        Me.numLength.Size = New System.Drawing.Size(100, 19)
        Me.numLength.TabIndex = 3
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(144, 75)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 30)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "登録"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(225, 75)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 30)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "キャンセル"
        '
        'frmDoshitsuT2
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(312, 115)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbDoshitsu)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numLength)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDoshitsuT2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "土質条件 (T2)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbDoshitsu As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numLength As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents btnOK As DaikaHyoCalcPlugin.ucButton
    Friend WithEvents btnCancel As DaikaHyoCalcPlugin.ucButton
End Class
