''' <summary>土質条件 (T3) の入力ダイアログ。frmDoshitsuT2 と同じ形で、杭径と土質の組を選ぶ。</summary>
Public Class frmDoshitsuT3

    Public Sub New()
        InitializeComponent()
        ' Codes 11 to 16 and 21 to 25 are the ones CalcT3 and grdDoshitsuT3_LoadingRow map, and
        ' btnAddT3 starts a new row at 11.
        SetDoshitsuList(New Dictionary(Of Integer, String) From {
            {11, "杭径 2,000 砂質土    N<=10"}, {12, "杭径 1,800 砂質土 10<N<=20"}, {13, "杭径 1,600 砂質土 20<N<=30"},
            {14, "杭径 1,400 砂質土 30<N<=35"}, {15, "杭径 1,200 砂質土 35<N<=40"}, {16, "杭径 1,000 砂質土 40<N<=50"},
            {21, "杭径 2,000 粘性土 N<1"}, {22, "杭径 1,800 粘性土 N=1"}, {23, "杭径 1,600 粘性土 N=2"},
            {24, "杭径 1,400 粘性土 N=3"}, {25, "杭径 1,200 粘性土 N=4"}})
    End Sub

End Class
