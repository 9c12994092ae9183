<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDoshitsuT3
    Inherits frmDoshitsuT2

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'frmDoshitsuT3
        '
        Me.Name = "frmDoshitsuT3"
        Me.Text = "土質条件 (T3)"
        Me.ResumeLayout(False)

    End Sub
End Class
