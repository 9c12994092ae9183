Imports DaikaHyoCalcPlugin
Imports Xunit

''' <summary>ホストが開くのと同じく frmPlugin を通して、ウィザードの各操作を確かめる。</summary>
Public Class WizardTests

    <Fact>
    Public Sub Open_ShowsLineItemsAndRestoresSavedValues()
        ' The saved state sets L2 to 10, with two layer lines in the T2 list and one in the T3
        ' list.
        Dim wData As DataSet = SavedData("10", "1,1,2" & vbCrLf & "2,4,3" & vbCrLf, "1,13,2" & vbCrLf)
        Dim wSetting As New dstPluginSetting
        ' SavedData has already run LoadSample, so this write goes to the fresh temp settings file
        ' that the form reads on opening.
        wSetting.SetMatch(PluginCompare.運転単価.超高圧ポンプ, "超高圧ポンプ 運転")
        WritePluginSetting(wSetting)
        Using wForm As frmPlugin = OpenForm(wData)
            Assert.Equal(New Plugin().Name, wForm.Text)
            Assert.Equal(8, wForm.grdSekoLineItem.RowCount)
            Assert.Equal("特殊作業員", Cell(wForm.grdSekoLineItem, 1, "Name"))
            Assert.Equal("m3", Cell(wForm.grdSekoLineItem, 3, "Unit"))
            Assert.Equal(8, wForm.cmbTrackCrane.Items.Count)
            Assert.Equal("超高圧ポンプ 運転", wForm.cmbHighPressurePump.Text)
            ' A combo with no recorded match opens empty.
            Assert.Equal("", wForm.cmbSewayaku.Text)
            Assert.Equal(10D, Num(wForm.numL2))
            Assert.Equal(2, wForm.grdDoshitsuT2.RowCount)
            Assert.Equal("粘性土", Cell(wForm.grdDoshitsuT2, 1, "DoshitsuName"))
            Assert.Equal(1, wForm.grdDoshitsuT3.RowCount)
            ' TN is 25 + T2 + T3 + T4, that is 25 + 111 + 60 + 20 = 216, as in the quantities
            ' test's 25 + 60 + 20 = 105.
            Assert.Equal({111D, 60D, 20D, 216D, 1.86D, 3.56D}, {Num(wForm.numT2), Num(wForm.numT3), Num(wForm.numT4), Num(wForm.numTN), Num(wForm.numN), Num(wForm.numQN)})
        End Using
    End Sub

    <Fact>
    Public Sub NextAndBack_FollowThePages()
        Using wForm As frmPlugin = OpenForm()
            Dim wPages = {wForm.tabJinkenhi, wForm.tabZairyohi, wForm.tabUntentanka, wForm.tabCalc, wForm.tabShowGrid}
            Dim wLabels = {wForm.lblStep1, wForm.lblStep2, wForm.lblStep3, wForm.lblStep4, wForm.lblStep5}
            For i As Integer = 0 To 4
                If i > 0 Then wForm.btnNext.PerformClick()
                Assert.Same(wPages(i), wForm.tabStep.SelectedTab)
                For j As Integer = 0 To 4
                    ' Only the current step's label is drawn in ControlText, and the rest are
                    ' gray.
                    Assert.Equal(If(i = j, SystemColors.ControlText, Color.Gray), wLabels(j).ForeColor)
                Next
                ' OK is enabled only on the last page, Back on every page except the first, and
                ' Next on every page except the last.
                Assert.Equal({i = 4, i > 0, i < 4}, {wForm.btnOK.Enabled, wForm.btnBack.Enabled, wForm.btnNext.Enabled})
            Next
            wForm.btnBack.PerformClick()
            Assert.Same(wForm.tabCalc, wForm.tabStep.SelectedTab)
            wForm.btnBack.PerformClick()
            Assert.Same(wForm.tabUntentanka, wForm.tabStep.SelectedTab)
        End Using
    End Sub

    <Fact>
    Public Sub MatchedLineGetsTheCategorysQuantity_UnmatchedLinesStayAsTheyWere()
        Dim wData As DataSet = LoadSample()
        ' Every line is preset to 99 so that a line left unchanged shows as 99.
        For Each wLine As DataRow In wData.Tables("SekoLineItem").Rows
            wLine("Suryo") = 99
        Next
        Using wForm As frmPlugin = OpenForm(wData)
            wForm.cmbSewayaku.SelectedItem = "普通作業員"
            wForm.numL2.Text = "10"
            ' Four clicks reach the last page, where matched lines get their computed quantities.
            NextPages(wForm, 4)
            ' 世話役: TN 45 / H 6.7 / 60 × 1 人 × 積算数量 10
            Assert.Equal(1.119, Suryo(wForm, "普通作業員"), 3)
            ' These lines keep 99 because no combo was matched to them. That includes the line
            ' named 土木一般世話役, even though cmbSewayaku is matched.
            For Each wName In {"土木一般世話役", "特殊作業員", "注入材料 (セメント系)", "トラッククレーン賃料"}
                Assert.Equal(99.0, Suryo(wForm, wName))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SoilLayersT2_AddEditDelete()
        Using wForm As frmPlugin = OpenForm()
            ' Three clicks reach tabCalc, which holds the layer grids and the T and N boxes.
            NextPages(wForm, 3)
            AddLayer(Of frmDoshitsuT2)(wForm.btnAddT2, 1, 2D)
            Assert.Equal("レキ質土", Cell(wForm.grdDoshitsuT2, 0, "DoshitsuName"))
            ' With one layer and L2 empty, TN is 25 + 90 = 115.
            Assert.Equal({90D, 115D, 3.5D}, {Num(wForm.numT2), Num(wForm.numTN), Num(wForm.numN)})

            Dim wShown As Object() = Nothing
            WhenShown(Of frmDoshitsuT2)(Sub(d)
                                            ' The dialog opens prefilled with the clicked row's
                                            ' code and length, captured here before being
                                            ' overwritten with code 4 and length 3.
                                            wShown = {d.cmbDoshitsu.SelectedValue, d.numLength.Value}
                                            EnterLayer(d, 4, 3D)
                                        End Sub)
            DoubleClickRow(wForm.grdDoshitsuT2, 0)
            Assert.Equal(New Object() {1, 2D}, wShown)
            Assert.Equal("粘性土", Cell(wForm.grdDoshitsuT2, 0, "DoshitsuName"))
            ' Editing replaces the row rather than adding one, so TN is 25 + 21 = 46.
            Assert.Equal({21D, 46D}, {Num(wForm.numT2), Num(wForm.numTN)})

            SelectRow(wForm.grdDoshitsuT2, 0)
            wForm.btnDeleteT2.PerformClick()
            Assert.Equal(0, wForm.grdDoshitsuT2.RowCount)
            ' With the only layer deleted, T2 drops to 0 and TN falls back to its base of 25.
            Assert.Equal({0D, 25D}, {Num(wForm.numT2), Num(wForm.numTN)})
        End Using
    End Sub

    <Fact>
    Public Sub SoilLayersT3_AddEditDelete()
        Using wForm As frmPlugin = OpenForm()
            NextPages(wForm, 3)
            AddLayer(Of frmDoshitsuT3)(wForm.btnAddT3, 13, 2D)
            Assert.Equal("杭径 1,600 砂質土 20<N<=30", Cell(wForm.grdDoshitsuT3, 0, "DoshitsuName"))
            ' TN is 25 + 60 = 85.
            Assert.Equal({60D, 3.56D, 85D, 4.73D}, {Num(wForm.numT3), Num(wForm.numQN), Num(wForm.numTN), Num(wForm.numN)})

            WhenShown(Of frmDoshitsuT3)(Sub(d) EnterLayer(d, 25, 1D))
            DoubleClickRow(wForm.grdDoshitsuT3, 0)
            ' TN is 25 + 18 = 43.
            Assert.Equal({18D, 1.02D, 43D}, {Num(wForm.numT3), Num(wForm.numQN), Num(wForm.numTN)})

            SelectRow(wForm.grdDoshitsuT3, 0)
            wForm.btnDeleteT3.PerformClick()
            Assert.Equal({0D, 0D, 25D}, {Num(wForm.numT3), Num(wForm.numQN), Num(wForm.numTN)})
        End Using
    End Sub

    <Fact>
    Public Sub OverburdenLengthL2_GivesT4ThenTNAndN()
        Using wForm As frmPlugin = OpenForm()
            NextPages(wForm, 3)
            wForm.numL2.Text = "10"
            ' L2 alone sets T4, so TN is 25 + 20 = 45.
            Assert.Equal({20D, 45D, 8.93D}, {Num(wForm.numT4), Num(wForm.numTN), Num(wForm.numN)})
        End Using
    End Sub

    <Fact>
    Public Sub QuantitiesPage_WritesTheEightQuantities()
        ' The T2 list is empty, so only the T3 layer and L2 feed TN.
        Using wForm As frmPlugin = OpenForm(SavedData("10", "", "1,13,2" & vbCrLf))
            ' TN = 25 + 60 + 20 = 105, 1 本当たり 105 / 6.7 / 60、積算数量 10、QN 3.56
            Dim wExpected = {(wForm.cmbSewayaku, "土木一般世話役", 2.61), (wForm.cmbTokushuSagyoin, "特殊作業員", 20.9),
                (wForm.cmbFutsuSagyoin, "普通作業員", 10.45), (wForm.cmbPouringMaterial, "注入材料 (セメント系)", 35.6),
                (wForm.cmbDoublePipeMachine, "二重管専用マシン 運転", 2.61), (wForm.cmbHighPressurePump, "超高圧ポンプ 運転", 2.61),
                (wForm.cmbAirCompressor, "空気圧縮機 運転", 2.61), (wForm.cmbTrackCrane, "トラッククレーン賃料", 2.61)}
            For Each wItem In wExpected
                ' Selecting an item matches that combo to the line of the same name, which is the
                ' only way a line's quantity gets rewritten.
                wItem.Item1.SelectedItem = wItem.Item2
            Next
            NextPages(wForm, 4)
            For Each wItem In wExpected
                Assert.Equal(wItem.Item3, Suryo(wForm, wItem.Item2), 2)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub OK_SavesMatchesAndValues_AndOpeningAgainRestoresThem()
        Dim wData As DataSet = LoadSample()
        ' Everything runs inside the modal loop. AddLayer nests each layer dialog's modal loop
        ' within it.
        Assert.Equal(DialogResult.OK, ShowAndDo(wData, Sub(f)
                                                       f.cmbSewayaku.SelectedItem = "土木一般世話役"
                                                       f.numL2.Text = "5"
                                                       NextPages(f, 3)
                                                       AddLayer(Of frmDoshitsuT2)(f.btnAddT2, 2, 1.5D)
                                                       AddLayer(Of frmDoshitsuT3)(f.btnAddT3, 21, 2D)
                                                       ' The extra click reaches the last page, because OK
                                                       ' is disabled everywhere else.
                                                       NextPages(f, 1)
                                                       f.btnOK.PerformClick()
                                                   End Sub))
        ' On OK the form writes straight into the SettingValue table that wData owns.
        Dim wSaved = SavedValues(wData)
        Assert.Equal("5", wSaved("numL2"))
        ' The T2 list follows the "1,code,length" line format.
        Assert.Equal("1,2,1.5" & vbCrLf, wSaved("DoshitsuT2"))
        Assert.Equal("1,21,2" & vbCrLf, wSaved("DoshitsuT3"))

        ' Passing wData skips LoadSample, so the settings path still points at the file in which
        ' OK stored the cmbSewayaku match.
        Using wAgain As frmPlugin = OpenForm(wData)
            Assert.Equal("土木一般世話役", wAgain.cmbSewayaku.Text)
            Assert.Equal(5D, Num(wAgain.numL2))
            ' The Doshitsu column holds the layer code, and Length holds the thickness.
            Assert.Equal(New Object() {2, 1.5D}, {Cell(wAgain.grdDoshitsuT2, 0, "Doshitsu"), Cell(wAgain.grdDoshitsuT2, 0, "Length")})
            Assert.Equal(21, Cell(wAgain.grdDoshitsuT3, 0, "Doshitsu"))
        End Using
    End Sub

    <Fact>
    Public Sub Cancel_ClosesAndSavesNothing()
        Dim wData As DataSet = LoadSample()
        Assert.Equal(DialogResult.Cancel, ShowAndDo(wData, Sub(f)
                                                       f.cmbSewayaku.SelectedItem = "土木一般世話役"
                                                       f.numL2.Text = "5"
                                                       f.btnCancel.PerformClick()
                                                   End Sub))
        ' Cancel writes no SettingValue rows and leaves the fresh settings file uncreated.
        Assert.Equal(0, wData.Tables("SettingValue").Rows.Count)
        Assert.False(IO.File.Exists(MySQL_Server.PluginSettingFile))
    End Sub
End Class
