''' <summary>土質条件 (T2) の入力ダイアログ。cmbDoshitsu の SelectedValue が土質コード、numLength が厚さ。</summary>
Public Class frmDoshitsuT2

    Public Sub New()
        InitializeComponent()
        ' Codes 1 to 4 are the same codes that CalcT2 weights and grdDoshitsuT2_LoadingRow names.
        SetDoshitsuList(New Dictionary(Of Integer, String) From {
            {1, "レキ質土"}, {2, "砂質土 N<=30"}, {3, "砂質土 N> 30"}, {4, "粘性土"}})
    End Sub

    '選べる土質 (コードと名称) をコンボボックスに並べる
    Protected Sub SetDoshitsuList(ByVal pList As Dictionary(Of Integer, String))
        cmbDoshitsu.DisplayMember = "Value"
        cmbDoshitsu.ValueMember = "Key"
        ' Each KeyValuePair shows its name through Value, and SelectedValue returns its code
        ' through Key.
        cmbDoshitsu.DataSource = pList.ToList()
    End Sub

    '******************************************************************************************
    ' 表示する土質コードと厚さを設定する (ShowDialog の前に呼ぶ)
    '******************************************************************************************
    Public Sub edit(ByVal pDoshitsu As Integer, ByVal pLength As Decimal)
        cmbDoshitsu.SelectedValue = pDoshitsu
        ' NumericUpDown throws if pLength lies outside the control's Minimum and Maximum.
        numLength.Value = pLength
    End Sub

End Class
