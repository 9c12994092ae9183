' Totals a QN value from the T3 soil grid: each row's length is multiplied by a coefficient chosen
' by its soil code, by numq and by one plus numK. The rows' sum is written to numQN, and no state
' is kept between calls.
Imports System.Math
Imports DaikaHyoCalcPlugin.ErrorProcedure
Imports DaikaHyoCalcPlugin.modStdFunction
Imports DaikaHyoCalcPlugin.MySQL_Server
Imports DaikaHyoCalcPlugin
Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls


Partial Public Class frmPlugin
    Inherits DaikaHyoCalcPlugin.FormEx

#Region "私的関数：CalcQN [資料T3]"
    Private Sub CalcQN()
        ' Running sum kept as a Single; with no grid rows it stays zero.
        Dim totalQN As Single = 0
        For row As Integer = 0 To grdDoshitsuT3.RowCount - 1
            ' Soil codes share coefficients in pairs: 11 and 12 use 38, 13 and 14 use 28, 15 and
            ' 16 use 19, 21 and 22 use 29, 23 and 24 use 22.
            Select Case grdDoshitsuT3.GetRow(row).Cells("Doshitsu").Value
                Case 11
                    totalQN += grdDoshitsuT3.GetRow(row).Cells("Length").Value * 38 * numq.Value * (1 + numK.Value)
                Case 12
                    totalQN += grdDoshitsuT3.GetRow(row).Cells("Length").Value * 38 * numq.Value * (1 + numK.Value)
                Case 13
                    ' Example: length 10, code 13, q 5, K 0.2 gives 10 × 28 × 5 × 1.2 = 1680.
                    totalQN += grdDoshitsuT3.GetRow(row).Cells("Length").Value * 28 * numq.Value * (1 + numK.Value)
                Case 14
                    totalQN += grdDoshitsuT3.GetRow(row).Cells("Length").Value * 28 * numq.Value * (1 + numK.Value)
                Case 15
                    totalQN += grdDoshitsuT3.GetRow(row).Cells("Length").Value * 19 * numq.Value * (1 + numK.Value)
                Case 16
                    totalQN += grdDoshitsuT3.GetRow(row).Cells("Length").Value * 19 * numq.Value * (1 + numK.Value)
                Case 21
                    totalQN += grdDoshitsuT3.GetRow(row).Cells("Length").Value * 29 * numq.Value * (1 + numK.Value)
                Case 22
                    totalQN += grdDoshitsuT3.GetRow(row).Cells("Length").Value * 29 * numq.Value * (1 + numK.Value)
                Case 23
                    totalQN += grdDoshitsuT3.GetRow(row).Cells("Length").Value * 22 * numq.Value * (1 + numK.Value)
                Case 24
                    totalQN += grdDoshitsuT3.GetRow(row).Cells("Length").Value * 22 * numq.Value * (1 + numK.Value)
                ' Any soil code not listed above uses coefficient 16.
                Case Else
                    totalQN += grdDoshitsuT3.GetRow(row).Cells("Length").Value * 16 * numq.Value * (1 + numK.Value)
            End Select

        Next

        ' A zero total is stored directly; only a nonzero total is passed to OrRound, with 2 as
        ' its second argument.
        If totalQN = 0 Then
            numQN.Value = 0
        Else
            numQN.Value = OrRound(totalQN, 2)
        End If
    End Sub
#End Region

End Class
