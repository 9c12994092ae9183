Imports DaikaHyoCalcPlugin
Imports Xunit

''' <summary>操作が頼る規則: 土質ごとの係数、TN と N、数量の式、登録の書式と復元、行の移動と削除。</summary>
Public Class RuleTests

    <Fact>
    Public Sub T2_WeightsPerSoilCode_OtherCodesCountAsClay()
        ' Lines read as sort ID, soil code, length; codes 1 to 4 carry the weights 45, 9, 13 and 7
        ' of the sum below, and code 9 on the fifth line reaches 165 only by weighing 7, as code 4
        ' does.
        Dim wT2 As String = "1,1,1" & vbCrLf & "2,2,2" & vbCrLf & "3,3,3" & vbCrLf & "4,4,4" & vbCrLf & "5,9,5" & vbCrLf
        Using wForm As frmPlugin = OpenForm(SavedData("0", wT2, ""))
            ' 1×45 + 2×9 + 3×13 + 4×7 + 5×7
            Assert.Equal(165D, Num(wForm.numT2))
            Assert.Equal("砂質土 N> 30", Cell(wForm.grdDoshitsuT2, 2, "DoshitsuName"))
            ' Row 4 holds code 9, so the unknown code takes the clay name as well as the clay
            ' weight.
            Assert.Equal("粘性土", Cell(wForm.grdDoshitsuT2, 4, "DoshitsuName"))
        End Using
    End Sub

    <Fact>
    Public Sub T3AndQN_CoefficientsPerCodePair_OtherCodesUse16()
        Dim wT3 As String = ""
        ' Codes 11 to 16 and 21 to 24 form five pairs, each sharing one coefficient; 25 belongs to
        ' none and takes 16.
        Dim wCodes = {11, 12, 13, 14, 15, 16, 21, 22, 23, 24, 25}
        For i As Integer = 0 To wCodes.Length - 1
            wT3 &= (i + 1) & "," & wCodes(i) & "," & (i + 1) & vbCrLf
        Next
        Using wForm As frmPlugin = OpenForm(SavedData("0", "", wT3))
            ' Σ (係数 + γ3 2) × L と Σ L × 係数 × q 0.06 × (1 + K 0.06)、係数 38 38 28 28 19 19 29 29 22 22 16
            Assert.Equal({1680D, 98.45D}, {Num(wForm.numT3), Num(wForm.numQN)})
            Assert.Equal("杭径 1,200 粘性土 N=4", Cell(wForm.grdDoshitsuT3, 10, "DoshitsuName"))
        End Using
    End Sub

    <Fact>
    Public Sub TN_IsT1PlusT4WithoutSoil_AndNIsZeroWhenTNIsZero()
        Using wForm As frmPlugin = OpenForm()
            wForm.numT1.Value = 0
            ' Set through Text: the edit box takes a typed number as its value at once and raises
            ' ValueChanged, before the box loses focus.
            wForm.numL2.Text = "1"
            Assert.Equal({2D, 201D}, {Num(wForm.numTN), Num(wForm.numN)})
            wForm.numL2.Text = "0"
            ' TN and N both drop to 0, so N keeps no fixed part once TN is 0.
            Assert.Equal({0D, 0D}, {Num(wForm.numTN), Num(wForm.numN)})
        End Using
    End Sub

    <Fact>
    Public Sub Quantities_WithZeroH_AreZeroButMaterialFollowsQN()
        Using wForm As frmPlugin = OpenForm(SavedData("10", "", "1,13,2" & vbCrLf))
            wForm.cmbSewayaku.SelectedItem = "土木一般世話役"
            wForm.cmbPouringMaterial.SelectedItem = "注入材料 (セメント系)"
            wForm.cmbTrackCrane.SelectedItem = "トラッククレーン賃料"
            ' H is zeroed after the choices; labour and crane then come to 0 while the material
            ' quantity stays with QN.
            wForm.numH.Value = 0
            NextPages(wForm, 4)
            Assert.Equal(0.0, Suryo(wForm, "土木一般世話役"))
            Assert.Equal(35.6, Suryo(wForm, "注入材料 (セメント系)"), 2)
            Assert.Equal(0.0, Suryo(wForm, "トラッククレーン賃料"))
        End Using
    End Sub

    <Fact>
    Public Sub OK_SavesCurrentRowsInSortIdOrder_AndTheyComeBackInThatOrder()
        Dim wData As DataSet = LoadSample()
        Assert.Equal(DialogResult.OK, ShowAndDo(wData, Sub(f)
                                                       NextPages(f, 3)
                                                       For Each wCode In {1, 2, 3}
                                                           AddLayer(Of frmDoshitsuT2)(f.btnAddT2, wCode, wCode)
                                                       Next
                                                       SelectRow(f.grdDoshitsuT2, 1)
                                                       f.btnDeleteT2.PerformClick()
                                                       SelectRow(f.grdDoshitsuT2, 1)
                                                       f.btnUpT2.PerformClick()
                                                       NextPages(f, 1)
                                                       f.btnOK.PerformClick()
                                                   End Sub))
        Dim wSaved = SavedValues(wData)
        ' SortIDs are swapped, not renumbered: code 3 takes 1, code 1 takes 3, and the 2 of the
        ' deleted row stays a gap.
        Assert.Equal("1,3,3" & vbCrLf & "3,1,1" & vbCrLf, wSaved("DoshitsuT2"))
        Using wAgain As frmPlugin = OpenForm(wData)
            Assert.Equal(New Object() {3, 1}, {Cell(wAgain.grdDoshitsuT2, 0, "Doshitsu"), Cell(wAgain.grdDoshitsuT2, 1, "Doshitsu")})
            Assert.Equal(0, wAgain.grdDoshitsuT3.RowCount)
            ' 84 = 3 × 13 for code 3 plus 1 × 45 for code 1.
            Assert.Equal(84D, Num(wAgain.numT2))
        End Using
    End Sub

    <Fact>
    Public Sub MovesAndDelete_AtTheEdgesOrWithoutARow_ChangeNothing()
        Using wForm As frmPlugin = OpenForm()
            NextPages(wForm, 3)
            AddLayer(Of frmDoshitsuT3)(wForm.btnAddT3, 11, 1D)
            AddLayer(Of frmDoshitsuT3)(wForm.btnAddT3, 21, 2D)
            SelectRow(wForm.grdDoshitsuT3, 0)
            wForm.btnDownT3.PerformClick()
            Assert.Equal(New Object() {21, 11}, {Cell(wForm.grdDoshitsuT3, 0, "Doshitsu"), Cell(wForm.grdDoshitsuT3, 1, "Doshitsu")})
            SelectRow(wForm.grdDoshitsuT3, 0)
            ' Up from the first row and down from the last find no neighbour row, so the swap
            ' returns early and the order stays.
            wForm.btnUpT3.PerformClick()
            SelectRow(wForm.grdDoshitsuT3, 1)
            wForm.btnDownT3.PerformClick()
            Assert.Equal(New Object() {21, 11}, {Cell(wForm.grdDoshitsuT3, 0, "Doshitsu"), Cell(wForm.grdDoshitsuT3, 1, "Doshitsu")})

            wForm.grdDoshitsuT3.CurrentCell = Nothing
            wForm.btnDeleteT3.PerformClick()
            Assert.Equal(2, wForm.grdDoshitsuT3.RowCount)
            ' 102 = (38 + 2) × 1 for code 11 plus (29 + 2) × 2 for code 21.
            Assert.Equal(102D, Num(wForm.numT3))
        End Using
    End Sub
End Class
