' Keeps the two soil-layer lists on the plugin form, T2 and T3, and works out a total for each.
' Each list is a grid bound to the Doshitsu table of DstDoshitsuT2 or DstDoshitsuT3 through its
' DefaultView. The handlers reorder, add, edit or delete layers in that table, then recalculate
' from the grid's rows. CalcT2 and CalcT3 write their totals into numT2 and numT3, and each change
' to those fires a ValueChanged handler that calls CalcTN. T3 changes also call CalcQN right after
' CalcT3.
Imports DaikaHyoCalcPlugin
Imports DaikaHyoCalcPlugin.ModStdFunction


Partial Public Class frmPlugin
    Inherits DaikaHyoCalcPlugin.FormEx

#Region "地盤定数T2 Event"
    Private Sub btnUpT2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpT2.Click

        'データグリッドを上に移動する  '2013/12/04 Add
        grdDoshitsuT2.UpRowBySortID()

        '上記でソートし直したデータをもう一度データグリッドに戻す  '2013/12/04 Add
        grdDoshitsuT2.SetDataBinding(Nothing, Nothing)
        ' UpRowBySortID changes sortId values, so the grid is unbound and then bound again to the
        ' table's view; without the reset it may keep showing the old order.
        grdDoshitsuT2.SetDataBinding(DstDoshitsuT2.Doshitsu.DefaultView, Nothing)

    End Sub

    Private Sub btnDownT2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownT2.Click

        'データグリッドを下に移動する  '2013/12/04 Add
        grdDoshitsuT2.DownRowBySortID()

        '上記でソートし直したデータをもう一度データグリッドに戻す  '2013/12/04 Add
        grdDoshitsuT2.SetDataBinding(Nothing, Nothing)
        ' Same rebinding as for the up button, after DownRowBySortID.
        grdDoshitsuT2.SetDataBinding(DstDoshitsuT2.Doshitsu.DefaultView, Nothing)

    End Sub

    ''' <summary>
    ''' Finds the table row matching the grid's current row by its sortId, then opens the dialog
    ''' filled with that row's soil code and thickness. On OK the values are written back to the
    ''' table row. CalcT2 runs whether the dialog was confirmed, cancelled or no row was found.
    ''' </summary>
    Private Sub grdDoshitsuT2_EditExistingRow() Handles grdDoshitsuT2.EditExistingRow

        ' With no current row the handler returns before recalculating.
        If IsNothing(grdDoshitsuT2.GetRow) Then
            Exit Sub
        End If

        Dim selectSortId As Integer = grdDoshitsuT2.GetRow.Cells("sortId").Value
        Dim drF() As dstDoshitsu.DoshitsuRow
        ' The filter is built from an integer, so no quoting is needed; if several rows share a
        ' sortId, only the first match is edited.
        drF = DstDoshitsuT2.Doshitsu.Select("sortId = " & selectSortId)
        If drF.Length > 0 Then          '見つかった場合

            Dim dlg As New frmDoshitsuT2
            dlg.edit(drF(0)("Doshitsu"), drF(0)("Length"))

            If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                drF(0).Doshitsu = dlg.cmbDoshitsu.SelectedValue             '土質定数
                drF(0).Length = dlg.numLength.Value                         '厚さ(m)
            End If
            dlg.Dispose()
        End If

        '書計算(T2)
        CalcT2()

    End Sub

    ''' <summary>
    ''' Fills the display-only DoshitsuName cell as each row loads, since the table stores just the
    ''' numeric code. Any code other than 1, 2 or 3 gets the last label, the same fallback CalcT2
    ''' uses.
    ''' </summary>
    Private Sub grdDoshitsuT2_LoadingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles grdDoshitsuT2.LoadingRow

        Dim Doshitsu As Object
        Doshitsu = e.Row.Cells("Doshitsu").Value

        If Doshitsu = 1 Then
            e.Row.Cells("DoshitsuName").Value = "レキ質土"
        ElseIf Doshitsu = 2 Then
            e.Row.Cells("DoshitsuName").Value = "砂質土 N<=30"
        ElseIf Doshitsu = 3 Then
            e.Row.Cells("DoshitsuName").Value = "砂質土 N> 30"
        Else
            e.Row.Cells("DoshitsuName").Value = "粘性土"
        End If

    End Sub

    ''' <summary>
    ''' Sums thickness times a per-code multiplier over the rows the grid currently holds, not over
    ''' the table. Example: a code 1 layer of 2 m plus a code 2 layer of 3 m gives 2*45 + 3*9 = 117.
    ''' </summary>
    Private Sub CalcT2()
        Dim t2 As Single = 0

        For i As Integer = 0 To grdDoshitsuT2.RowCount - 1
            Select Case grdDoshitsuT2.GetRow(i).Cells("Doshitsu").Value
                Case 1  'レキ質土
                    t2 = t2 + grdDoshitsuT2.GetRow(i).Cells("Length").Value * 45
                Case 2  '砂質土       ( N<=30 )
                    t2 = t2 + grdDoshitsuT2.GetRow(i).Cells("Length").Value * 9
                Case 3  '砂質土       ( N>30 )
                    t2 = t2 + grdDoshitsuT2.GetRow(i).Cells("Length").Value * 13
                Case Else  '粘性土
                    t2 = t2 + grdDoshitsuT2.GetRow(i).Cells("Length").Value * 7
            End Select
        Next

        ' A zero total, which includes an empty grid, is set directly without calling OrRound.
        If t2 = 0 Then
            numT2.Value = 0
        Else
            numT2.Value = OrRound(t2, 2)
        End If

    End Sub

    ''' <summary>
    ''' Setting numT2.Value in CalcT2 raises this event, so every T2 change flows on to CalcTN.
    ''' </summary>
    Private Sub numT2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numT2.ValueChanged
        CalcTN()
    End Sub

#End Region
#Region "地盤定数T3 Event"

    ''' <summary>
    ''' Opens the dialog with code 11 and thickness 0 as defaults. Only on OK is a new row built,
    ''' given a fresh sortId by getNewID over the sortId column, and added to the table.
    ''' </summary>
    Private Sub btnAddT3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddT3.Click

        '新規処理
        Dim dlg As New frmDoshitsuT3
        dlg.edit(11, 0)

        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim dr As dstDoshitsu.DoshitsuRow
            dr = DstDoshitsuT3.Doshitsu.NewRow

            ' A unique sortId matters because the edit, delete and move handlers find rows with a
            ' "sortId =" filter.
            dr.sortId = getNewID(DstDoshitsuT3.Doshitsu, DstDoshitsuT3.Doshitsu.sortIdColumn.ColumnName)
            dr.Doshitsu = dlg.cmbDoshitsu.SelectedValue             '土質定数
            dr.Length = dlg.numLength.Value                         '厚さ(m)

            DstDoshitsuT3.Doshitsu.Rows.Add(dr)

        End If
        ' The dialog is disposed on both OK and Cancel; the recalculation below also runs either
        ' way.
        dlg.Dispose()

        '書計算(T3)
        CalcT3()
        ' CalcQN runs after CalcT3, so it sees the updated numT3.
        CalcQN()

    End Sub

    ''' <summary>
    ''' With no current row the handler returns without recalculating.
    ''' </summary>
    Private Sub btnDeleteT3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteT3.Click

        If IsNothing(grdDoshitsuT3.GetRow) Then
            Exit Sub
        End If

        '現在選択している行
        Dim selectSortId As Integer = grdDoshitsuT3.GetRow.Cells("sortId").Value


        Dim drF() As dstDoshitsu.DoshitsuRow
        ' DataRow.Delete on a row that was added but never accepted removes it at once; otherwise
        ' the row is marked Deleted. Either way the DefaultView drops it, so the grid stops
        ' showing it.
        drF = DstDoshitsuT3.Doshitsu.Select("sortId = " & selectSortId)
        If drF.Length > 0 Then          '見つかった場合
            '削除
            drF(0).Delete()
        End If




        '書計算(T3)
        CalcT3()
        ' CalcT3 and CalcQN run even when no matching row was found.
        CalcQN()


    End Sub

    Private Sub btnUpT3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpT3.Click

        'データグリッドを上に移動する  '2013/12/04 Add
        grdDoshitsuT3.UpRowBySortID()

        '上記でソートし直したデータをもう一度データグリッドに戻す  '2013/12/04 Add
        grdDoshitsuT3.SetDataBinding(Nothing, Nothing)
        ' Rebinds so the grid shows the order set by UpRowBySortID.
        grdDoshitsuT3.SetDataBinding(DstDoshitsuT3.Doshitsu.DefaultView, Nothing)

    End Sub

    Private Sub btnDownT3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownT3.Click

        'データグリッドを下に移動する  '2013/12/04 Add
        grdDoshitsuT3.DownRowBySortID()

        '上記でソートし直したデータをもう一度データグリッドに戻す  '2013/12/04 Add
        grdDoshitsuT3.SetDataBinding(Nothing, Nothing)
        ' Rebinds so the grid shows the order set by DownRowBySortID.
        grdDoshitsuT3.SetDataBinding(DstDoshitsuT3.Doshitsu.DefaultView, Nothing)

    End Sub

    ''' <summary>
    ''' Same edit flow as for T2, but with the T3 dialog, and it recalculates both T3 and QN
    ''' afterwards.
    ''' </summary>
    Private Sub grdDoshitsuT3_EditExistingRow() Handles grdDoshitsuT3.EditExistingRow

        If IsNothing(grdDoshitsuT3.GetRow) Then
            Exit Sub
        End If

        '現在選択している行
        Dim selectSortId As Integer = grdDoshitsuT3.GetRow.Cells("sortId").Value


        Dim drF() As dstDoshitsu.DoshitsuRow
        drF = DstDoshitsuT3.Doshitsu.Select("sortId = " & selectSortId)
        If drF.Length > 0 Then          '見つかった場合

            Dim dlg As New frmDoshitsuT3
            dlg.edit(drF(0)("Doshitsu"), drF(0)("Length"))

            If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                drF(0).Doshitsu = dlg.cmbDoshitsu.SelectedValue             '土質定数
                drF(0).Length = dlg.numLength.Value                         '厚さ(m)
            End If
            dlg.Dispose()
        End If

        '書計算(T3)
        CalcT3()
        CalcQN()

    End Sub

    ''' <summary>
    ''' Codes 11–16 and 21–24 get their own labels; any other value shows the last label, matching
    ''' the Case Else in CalcT3.
    ''' </summary>
    Private Sub grdDoshitsuT3_LoadingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles grdDoshitsuT3.LoadingRow

        Dim Doshitsu As Object
        Doshitsu = e.Row.Cells("Doshitsu").Value

        If Doshitsu = 11 Then                               '杭径 2,000   砂質土    N<=10
            e.Row.Cells("DoshitsuName").Value = "杭径 2,000 砂質土    N<=10"
        ElseIf Doshitsu = 12 Then                            '杭径 1,800   砂質土 10<N<=20
            e.Row.Cells("DoshitsuName").Value = "杭径 1,800 砂質土 10<N<=20"
        ElseIf Doshitsu = 13 Then                            '杭径 1,600   砂質土 20<N<=30
            e.Row.Cells("DoshitsuName").Value = "杭径 1,600 砂質土 20<N<=30"
        ElseIf Doshitsu = 14 Then                            '杭径 1,400   砂質土 30<N<=35
            e.Row.Cells("DoshitsuName").Value = "杭径 1,400 砂質土 30<N<=35"
        ElseIf Doshitsu = 15 Then                            '杭径 1,200   砂質土 35<N<=40
            e.Row.Cells("DoshitsuName").Value = "杭径 1,200 砂質土 35<N<=40"
        ElseIf Doshitsu = 16 Then                            '杭径 1,000   砂質土 40<N<=50
            e.Row.Cells("DoshitsuName").Value = "杭径 1,000 砂質土 40<N<=50"
        ElseIf Doshitsu = 21 Then                               '杭径 2,000  粘性土 N<1
            e.Row.Cells("DoshitsuName").Value = "杭径 2,000 粘性土 N<1"
        ElseIf Doshitsu = 22 Then                               '杭径 1,800  粘性土 N=1
            e.Row.Cells("DoshitsuName").Value = "杭径 1,800 粘性土 N=1"
        ElseIf Doshitsu = 23 Then                               '杭径 1,600  粘性土 N=2
            e.Row.Cells("DoshitsuName").Value = "杭径 1,600 粘性土 N=2"
        ElseIf Doshitsu = 24 Then                               '杭径 1,400  粘性土 N=3
            e.Row.Cells("DoshitsuName").Value = "杭径 1,400 粘性土 N=3"
        Else                                                    '杭径 1,200  粘性土 N=4
            e.Row.Cells("DoshitsuName").Value = "杭径 1,200 粘性土 N=4"
        End If

    End Sub

    ''' <summary>
    ''' Each row adds (k + numGamma3.Value) * Length, where k depends on the code: 38 for 11–12, 28
    ''' for 13–14, 19 for 15–16, 29 for 21–22, 22 for 23–24, and 16 otherwise. Example: code 13, 2
    ''' m, numGamma3 = 10 gives (28 + 10) * 2 = 76.
    ''' </summary>
    Private Sub CalcT3()
        Dim t3 As Single = 0

        For i As Integer = 0 To grdDoshitsuT3.RowCount - 1
            Select Case grdDoshitsuT3.GetRow(i).Cells("Doshitsu").Value
                Case 11 '杭径 2,000   砂質土    N<=10
                    t3 = t3 + ((38 + numGamma3.Value) * grdDoshitsuT3.GetRow(i).Cells("Length").Value)
                Case 12 '杭径 1,800   砂質土 10<N<=20
                    t3 = t3 + ((38 + numGamma3.Value) * grdDoshitsuT3.GetRow(i).Cells("Length").Value)
                Case 13 '杭径 1,600   砂質土 20<N<=30
                    t3 = t3 + ((28 + numGamma3.Value) * grdDoshitsuT3.GetRow(i).Cells("Length").Value)
                Case 14 '杭径 1,400   砂質土 30<N<=35
                    t3 = t3 + ((28 + numGamma3.Value) * grdDoshitsuT3.GetRow(i).Cells("Length").Value)
                Case 15 '杭径 1,200   砂質土 35<N<=40
                    t3 = t3 + ((19 + numGamma3.Value) * grdDoshitsuT3.GetRow(i).Cells("Length").Value)
                Case 16 '杭径 1,000   砂質土 40<N<=50
                    t3 = t3 + ((19 + numGamma3.Value) * grdDoshitsuT3.GetRow(i).Cells("Length").Value)
                Case 21 '杭径 2,000   粘性土 N<1
                    t3 = t3 + ((29 + numGamma3.Value) * grdDoshitsuT3.GetRow(i).Cells("Length").Value)
                Case 22 '杭径 1,800   粘性土 N=1
                    t3 = t3 + ((29 + numGamma3.Value) * grdDoshitsuT3.GetRow(i).Cells("Length").Value)
                Case 23 '杭径 1,600   粘性土 N=2
                    t3 = t3 + ((22 + numGamma3.Value) * grdDoshitsuT3.GetRow(i).Cells("Length").Value)
                Case 24 '杭径 1,400   粘性土 N=3
                    t3 = t3 + ((22 + numGamma3.Value) * grdDoshitsuT3.GetRow(i).Cells("Length").Value)
                Case Else '杭径 1,200   粘性土 N=4
                    t3 = t3 + ((16 + numGamma3.Value) * grdDoshitsuT3.GetRow(i).Cells("Length").Value)
            End Select
        Next

        ' An empty grid or all-zero thicknesses give 0 without calling OrRound.
        If t3 = 0 Then
            numT3.Value = 0
        Else
            numT3.Value = OrRound(t3, 2)
        End If

    End Sub

    ''' <summary>
    ''' Setting numT3.Value in CalcT3 raises this event, so every T3 change also reaches CalcTN.
    ''' </summary>
    Private Sub numT3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numT3.ValueChanged
        CalcTN()
    End Sub

#End Region
End Class
