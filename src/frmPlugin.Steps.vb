' Drives a step-by-step wizard form. The wizard picks unit-price items, computes times and
' quantities, and writes the resulting quantities into the construction line-item grid. On load it
' restores the saved combo selections, the numL2 value and two soil-condition tables, then derives
' T2, T3, TN and QN. Changes then ripple through the ValueChanged handlers: numL2 updates T4, T4
' updates TN, and TN updates N. Reaching the last tab recomputes every grid quantity from TN, H
' and QN. The OK button writes back the same values in the same text format that the load step
' parses.
Option Strict Off
Imports DaikaHyoCalcPlugin

Partial Public Class frmPlugin
    Inherits FormEx

    Private Sub frmPlugin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Setting the minimum and maximum size to the designer size makes the form non-resizable.
        Me.MinimumSize = Me.Size
        Me.MaximumSize = Me.Size

        ' The tab headers are hidden, so pages change only through the Back and Next buttons.
        tabStep.ShowTabs = False
        tabMessage.ShowTabs = False
        Plugin = New Plugin

        Me.Text = Plugin.Name
        tabStep.InitPageRecord()
        ' The grid shows the default view of the edit table, and that table is the one the
        ' UpDateSekoLineItem calls below write into.
        grdSekoLineItem.SetDataBinding(SekoLineItemEditTable.DefaultView, Nothing)

        'ユーザー管理の単価表から選択してもらう項目のコンボボックスに表を読み込む。

        ReadPluginSetting(DstPluginSetting1)

        ' Each combo is filled from the settings that ReadPluginSetting has just loaded, so these
        ' calls must follow it; the last argument selects which price category the combo belongs
        ' to.
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbSewayaku, PluginCompare.人件費.土木一般世話役)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbTokushuSagyoin, PluginCompare.人件費.特殊作業員)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbFutsuSagyoin, PluginCompare.人件費.普通作業員)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbPouringMaterial, PluginCompare.材料費.注入材料)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbDoublePipeMachine, PluginCompare.運転単価.二重管専用マシン)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbHighPressurePump, PluginCompare.運転単価.超高圧ポンプ)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbAirCompressor, PluginCompare.運転単価.空気圧縮機)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbTrackCrane, PluginCompare.運転単価.トラッククレーン賃料)

        'データベースに記録されていた値があればここで読み込む
        SettingValueRow = GetSettingValueRow(SettingValue, Plugin.PluginName)
        ' Each saved row is matched on its ItemName, and names that match no case are ignored.
        For Each wDR In SettingValueRow
            OrValidate(wDR)
            Select Case wDR("ItemName")
                Case numL2.Name
                    ' Assigning numL2 fires numL2_ValueChanged, which recomputes T4 and, through
                    ' numT4_ValueChanged, TN and N.
                    numL2.Value = wDR("Value")
                ' The saved text holds one "sortId,Doshitsu,Length" line per row, each ending in
                ' CRLF. For example "1,sand,2.5" followed by CRLF splits into a last empty line
                ' that gives a single field, and the Length check skips it.
                Case "DoshitsuT2"
                    '土質条件の回復
                    For Each wLine As String In Split(wDR("Value"), vbCrLf)
                        Dim wSplit() As String = wLine.Split(","c)
                        If wSplit.Length > 1 Then
                            Dim wRow As dstDoshitsu.DoshitsuRow = CType(DstDoshitsuT2.Doshitsu.NewRow, dstDoshitsu.DoshitsuRow)
                            wRow.sortId = wSplit(0)
                            wRow.Doshitsu = wSplit(1)
                            wRow.Length = wSplit(2)
                            DstDoshitsuT2.Doshitsu.Rows.Add(wRow)
                        End If
                    Next

                ' This case parses the same line format as DoshitsuT2 but fills the T3 soil table.
                Case "DoshitsuT3"
                    '土質条件の回復
                    For Each wLine As String In Split(wDR("Value"), vbCrLf)
                        Dim wSplit() As String = wLine.Split(","c)
                        If wSplit.Length > 1 Then
                            Dim wRow As dstDoshitsu.DoshitsuRow = CType(DstDoshitsuT3.Doshitsu.NewRow, dstDoshitsu.DoshitsuRow)
                            wRow.sortId = wSplit(0)
                            wRow.Doshitsu = wSplit(1)
                            wRow.Length = wSplit(2)
                            DstDoshitsuT3.Doshitsu.Rows.Add(wRow)
                        End If
                    Next
                Case Else
            End Select
        Next

        ' T2 and T3 come first because CalcTN sums T1 through T4, and CalcQN runs after TN has
        ' been refreshed.
        CalcT2()
        CalcT3()
        CalcTN()
        CalcQN()


    End Sub

    ''' <summary>
    ''' Row formatting is handed to the module-level routine of the same name, along with SekoItem.
    ''' </summary>
    Private Sub grdSekoLineItem_LoadingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles grdSekoLineItem.LoadingRow
        DaikaHyoCalcPlugin.grdSekoLineItem_LoadingRow(SekoItem, e)
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        tabStep.PrevPage()
    End Sub

    ''' <summary>
    ''' The pages advance in a fixed order: personnel, materials, operating rates, calculation,
    ''' result grid. On the result grid Next does nothing, and that button is disabled there anyway.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Select Case tabStep.SelectedTab.Name
            Case tabJinkenhi.Name
                tabStep.SelectedTab = tabZairyohi
            Case tabZairyohi.Name
                tabStep.SelectedTab = tabUntentanka
            Case tabUntentanka.Name
                tabStep.SelectedTab = tabCalc
            Case tabCalc.Name
                tabStep.SelectedTab = tabShowGrid
            Case tabShowGrid.Name
        End Select
    End Sub

    Private Sub ResetStepMessage()
        lblStep1.ForeColor = Color.Gray
        lblStep2.ForeColor = Color.Gray
        lblStep3.ForeColor = Color.Gray
        lblStep4.ForeColor = Color.Gray
        lblStep5.ForeColor = Color.Gray
        lblStep6.ForeColor = Color.Gray
    End Sub
    ''' <summary>
    ''' Every step label is first reset to gray, then the current step is highlighted and the OK,
    ''' Back and Next buttons are enabled to suit the page.
    ''' </summary>
    Private Sub tabStep_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles tabStep.SelectedTabChanged
        ResetStepMessage()
        Select Case tabStep.SelectedTab.Name
            Case tabJinkenhi.Name
                lblStep1.ForeColor = SystemColors.ControlText
                btnOK.Enabled = False
                btnBack.Enabled = False
                btnNext.Enabled = True
            Case tabZairyohi.Name
                lblStep2.ForeColor = SystemColors.ControlText
                btnOK.Enabled = False
                btnBack.Enabled = True
                btnNext.Enabled = True
            Case tabUntentanka.Name
                lblStep3.ForeColor = SystemColors.ControlText
                btnOK.Enabled = False
                btnBack.Enabled = True
                btnNext.Enabled = True
            Case tabCalc.Name
                lblStep4.ForeColor = SystemColors.ControlText
                btnOK.Enabled = False
                btnBack.Enabled = True
                btnNext.Enabled = True
            Case tabShowGrid.Name
                lblStep5.ForeColor = SystemColors.ControlText
                btnOK.Enabled = True
                btnBack.Enabled = True
                btnNext.Enabled = False

                ' Quantities are recomputed each time the result grid is entered, so edits made on
                ' earlier pages show up without a separate refresh.
                CalcSekoSuryo()

        End Select
    End Sub

    ''' <summary>
    ''' Each Calc routine writes one line item, keyed by the text of its combo.
    ''' </summary>
    Private Sub CalcSekoSuryo()
        CalcSewayaku()
        CalcTokushuSagyoin()
        CalcFutsuSagyoin()
        CalcPouringMaterial()
        CalcBoringMachine()
        CalcHighPressurePump()
        CalcAirCompressor()
        CalcTrackCrane()
    End Sub


    ''' <summary>
    ''' The foreman quantity uses a crew count of one.
    ''' </summary>
    Private Sub CalcSewayaku()

        ' With H at zero the quantity is written as 0, which avoids dividing by zero.
        If numH.Value = 0 Then
            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbSewayaku.Text, 0)

        Else
            Dim wNinzu As Integer = 1

            ' The base TN / H / 60 is multiplied by the crew count in wNinzu. For example, TN =
            ' 120 and H = 2 give 120 / 2 / 60 = 1, then 1 * 1 = 1 foreman per unit, scaled by
            ' SekisanSuryo.
            Dim wSuryo As Single = (numTN.Value / numH.Value / 60) * wNinzu

            ' The per-unit quantity is scaled to the estimate by SekisanSuryo / StdSuryo.
            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbSewayaku.Text, wSuryo * SekisanSuryo / StdSuryo)

        End If
    End Sub
    Private Sub CalcTokushuSagyoin()

        If numH.Value = 0 Then
            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbTokushuSagyoin.Text, 0)

        Else
            ' A crew of eight: with TN = 120 and H = 2 the base is 120 / 2 / 60 = 1, so the
            ' quantity is 8 before scaling.
            Dim wNinzu As Integer = 8

            Dim wSuryo As Single = (numTN.Value / numH.Value / 60) * wNinzu

            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbTokushuSagyoin.Text, wSuryo * SekisanSuryo / StdSuryo)

        End If
    End Sub
    Private Sub CalcFutsuSagyoin()

        If numH.Value = 0 Then
            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbFutsuSagyoin.Text, 0)

        Else
            ' A crew of four: the same inputs give 1 * 4 = 4 before scaling.
            Dim wNinzu As Integer = 4

            Dim wSuryo As Single = (numTN.Value / numH.Value / 60) * wNinzu

            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbFutsuSagyoin.Text, wSuryo * SekisanSuryo / StdSuryo)

        End If
    End Sub

    ''' <summary>
    ''' The material quantity is QN alone, with no division by H, so unlike the other items it has
    ''' no zero guard.
    ''' </summary>
    Private Sub CalcPouringMaterial()


        Dim wQN As Single = numQN.Value

        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbPouringMaterial.Text, wQN * SekisanSuryo / StdSuryo)

    End Sub

    ''' <summary>
    ''' Machines use the base TN / H / 60 with no crew multiplier, which counts one unit.
    ''' </summary>
    Private Sub CalcBoringMachine()
        If numH.Value = 0 Then
            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbDoublePipeMachine.Text, 0)

        Else
            Dim wSuryo As Single

            wSuryo = (numTN.Value / numH.Value / 60)

            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbDoublePipeMachine.Text, wSuryo * SekisanSuryo / StdSuryo)

        End If


    End Sub
    Private Sub CalcHighPressurePump()

        If numH.Value = 0 Then
            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbHighPressurePump.Text, 0)

        Else

            Dim wSuryo As Single

            wSuryo = (numTN.Value / numH.Value / 60)

            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbHighPressurePump.Text, wSuryo * SekisanSuryo / StdSuryo)

        End If

    End Sub
    Private Sub CalcAirCompressor()

        If numH.Value = 0 Then
            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbAirCompressor.Text, 0)

        Else


            Dim wSuryo As Single

            wSuryo = numTN.Value / numH.Value / 60

            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbAirCompressor.Text, wSuryo * SekisanSuryo / StdSuryo)

        End If


    End Sub

    ''' <summary>
    ''' The crane follows the same one-unit formula as the other machines.
    ''' </summary>
    Private Sub CalcTrackCrane()

        If numH.Value = 0 Then
            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbTrackCrane.Text, 0)

        Else


            Dim wSuryo As Single

            wSuryo = numTN.Value / numH.Value / 60

            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbTrackCrane.Text, wSuryo * SekisanSuryo / StdSuryo)

        End If


    End Sub

    ''' <summary>
    ''' TN is the sum of the four times, and assigning it fires numTN_ValueChanged, which recomputes
    ''' N.
    ''' </summary>
    Private Sub CalcTN()
        numTN.Value = numT1.Value + numT2.Value + numT3.Value + numT4.Value
    End Sub

    Private Sub numL2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numL2.ValueChanged
        CalcT4()
    End Sub

    ''' <summary>
    ''' T4 is numGamma4 times L2. For example 0.5 * 10 gives 5, and that value flows on into TN.
    ''' </summary>
    Private Sub CalcT4()
        numT4.Value = numGamma4.Value * numL2.Value
    End Sub


    Private Sub numT4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numT4.ValueChanged
        CalcTN()
    End Sub

    Private Sub numSet_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CalcN()
    End Sub

    Private Sub numTN_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numTN.ValueChanged
        CalcN()
    End Sub
    ''' <summary>
    ''' N is the reciprocal of the per-crew base used above, rounded to two decimals. For example H
    ''' = 2 and TN = 120 give 60 * 2 / 120 = 1.00.
    ''' </summary>
    Private Sub CalcN()
        ' A TN of zero forces N to 0 instead of dividing by zero.
        If numTN.Value = 0 Then
            numN.Value = 0
            Return
        End If
        numN.Value = OrRound(60 * numH.Value / numTN.Value, 2)
    End Sub

#Region "終了・元に戻す・OK"

    ''' <summary>
    ''' Combo choices are recorded first, then the form values, and only then does
    ''' WritePluginSetting save everything to the database.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        RecordComboBox(DstPluginSetting1, cmbSewayaku, PluginCompare.人件費.土木一般世話役)
        RecordComboBox(DstPluginSetting1, cmbTokushuSagyoin, PluginCompare.人件費.特殊作業員)
        RecordComboBox(DstPluginSetting1, cmbFutsuSagyoin, PluginCompare.人件費.普通作業員)
        RecordComboBox(DstPluginSetting1, cmbPouringMaterial, PluginCompare.材料費.注入材料)
        RecordComboBox(DstPluginSetting1, cmbDoublePipeMachine, PluginCompare.運転単価.二重管専用マシン)
        RecordComboBox(DstPluginSetting1, cmbHighPressurePump, PluginCompare.運転単価.超高圧ポンプ)
        RecordComboBox(DstPluginSetting1, cmbAirCompressor, PluginCompare.運転単価.空気圧縮機)
        RecordComboBox(DstPluginSetting1, cmbTrackCrane, PluginCompare.運転単価.トラッククレーン賃料)

        ' numL2 is saved under its control name, which is the key the load step matches with
        ' numL2.Name.
        RecordSettingValue(SettingValue, SettingValueRow, Plugin.PluginName, numL2.Name, numL2.Value, SekoItemID)


        ' wJoin starts as Nothing, so an empty soil table is saved as Nothing. Rows are joined in
        ' sortId order, one CRLF-terminated line each, which matches the load parser.
        Dim wJoin As String = Nothing
        For Each wRow As dstDoshitsu.DoshitsuRow In DstDoshitsuT2.Doshitsu.Select(Nothing, "sortId")
            wJoin = wJoin & wRow.sortId & "," & wRow.Doshitsu & "," & wRow.Length & vbCrLf
        Next
        RecordSettingValue(SettingValue, SettingValueRow, Plugin.PluginName, "DoshitsuT2", wJoin, SekoItemID)

        wJoin = Nothing
        For Each wRow As dstDoshitsu.DoshitsuRow In DstDoshitsuT3.Doshitsu.Select(Nothing, "sortId")
            wJoin = wJoin & wRow.sortId & "," & wRow.Doshitsu & "," & wRow.Length & vbCrLf
        Next
        RecordSettingValue(SettingValue, SettingValueRow, Plugin.PluginName, "DoshitsuT3", wJoin, SekoItemID)

        'データベースに記録
        WritePluginSetting(DstPluginSetting1)


    End Sub

    '******************************************************************************************
    '【土質条件T2】追加ボタンの処理
    '******************************************************************************************
    Private Sub btnAddT2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddT2.Click
        ' The dialog result decides whether a row is added, and the form is disposed in either
        ' case.
        Dim wForm As New frmDoshitsuT2
        wForm.edit(1, 0)
        If wForm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim wRow As dstDoshitsu.DoshitsuRow = CType(DstDoshitsuT2.Doshitsu.NewRow, dstDoshitsu.DoshitsuRow)
            ' getNewID supplies the sortId, and that value is the key the delete button and the
            ' saved text rely on.
            wRow.sortId = modStdFunction.getNewID(DstDoshitsuT2.Doshitsu, DstDoshitsuT2.Doshitsu.sortIdColumn.ColumnName)
            wRow.Doshitsu = wForm.cmbDoshitsu.SelectedValue
            wRow.Length = wForm.numLength.Value
            DstDoshitsuT2.Doshitsu.Rows.Add(wRow)
        End If
        wForm.Dispose()
        ' T2 is recomputed after every add attempt, including a cancelled one.
        CalcT2()
    End Sub

    '******************************************************************************************
    '【土質条件T2】削除ボタンの処理
    '******************************************************************************************
    Private Sub btnDeleteT2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteT2.Click
        ' With no row selected in the grid there is nothing to delete.
        If IsNothing(grdDoshitsuT2.GetRow) Then Return
        Dim wSortId As Integer = grdDoshitsuT2.GetRow.Cells("sortId").Value
        Dim wKeyRows() As dstDoshitsu.DoshitsuRow
        ' The row is located by its sortId value rather than by its grid position, and only the
        ' first match is deleted.
        wKeyRows = DstDoshitsuT2.Doshitsu.Select("sortId = " & wSortId)
        If wKeyRows.Length > 0 Then
            ' DataRow.Delete marks the row as deleted, and Select then leaves it out of later
            ' queries, including the one the OK button serializes.
            wKeyRows(0).Delete()
        End If
        CalcT2()
    End Sub

#End Region

End Class
