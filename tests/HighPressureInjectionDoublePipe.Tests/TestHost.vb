Imports DaikaHyoCalcPlugin
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>例のホストと同じく sample.xml の表を frmPlugin に渡して開き、ダイアログを操作する。</summary>
Friend Module TestHost

    ''' <summary>sample.xml のデータ。記録済みの突合せはない (設定ファイルなし)。</summary>
    Friend Function LoadSample() As DataSet
        ' Every DataTable the form needs comes from this file, and the tests later read edits back
        ' out of the same DataSet.
        Dim wData As New DataSet
        wData.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sample.xml"))
        ' Each call points the global settings path at a new, never-created temp file. No test
        ' therefore sees another test's recorded matches, and the Cancel test can check that the
        ' file was never written. Because this path is shared static state, tests must not run in
        ' parallel.
        MySQL_Server.PluginSettingFile = IO.Path.Combine(IO.Path.GetTempPath(), "PluginSetting-" & Guid.NewGuid().ToString() & ".xml")
        Return wData
    End Function

    ''' <summary>以前に登録された L2 と土質の値を SettingValue に置いたデータ。</summary>
    Friend Function SavedData(ByVal pL2 As String, ByVal pT2 As String, ByVal pT3 As String) As DataSet
        Dim wData As DataSet = LoadSample()
        ' Each value is a CRLF-terminated list of lines. For example, "1,2,1.5" is what the OK
        ' test reads back after adding one layer with code 2 and length 1.5.
        For Each wItem In {({"numL2", pL2}), ({"DoshitsuT2", pT2}), ({"DoshitsuT3", pT3})}
            ' Values go in SettingValue column order, and the row is keyed by the fixed plugin
            ' name and ItemName.
            wData.Tables("SettingValue").Rows.Add("HighPressureInjection_DoublePipe", wItem(0), wItem(1), 100)
        Next
        Return wData
    End Function

    ''' <summary>
    ''' The tables are passed by reference, so anything the form writes to SettingValue is visible
    ''' in pData afterwards. Only row 0 of Item is used.
    ''' </summary>
    Friend Function NewForm(ByVal pData As DataSet) As frmPlugin
        Dim wForm As New frmPlugin
        wForm.SekoItem = pData.Tables("SekoItem")
        wForm.SekoLineItemEditTable = pData.Tables("SekoLineItem")
        wForm.SettingValue = pData.Tables("SettingValue")
        wForm.SekisanSuryo = pData.Tables("Item").Rows(0)("SekisanSuryo")
        wForm.SekoItemID = pData.Tables("Item").Rows(0)("SekoItemID")
        Return wForm
    End Function

    ''' <summary>
    ''' The form is shown modelessly so a test can drive it synchronously, and the caller must
    ''' dispose it.
    ''' </summary>
    Friend Function OpenForm(Optional ByVal pData As DataSet = Nothing) As frmPlugin
        Dim wForm As frmPlugin = NewForm(If(pData, LoadSample()))
        wForm.Show()
        Return wForm
    End Function

    ''' <summary>ホストと同じく ShowDialog で開き、表示されたら pAction で操作する。</summary>
    Friend Function ShowAndDo(ByVal pData As DataSet, ByVal pAction As Action(Of frmPlugin)) As DialogResult
        ' The handler is queued before ShowDialog because ShowDialog blocks until the form closes.
        ' pAction must close the form with OK or Cancel, or the test never returns.
        Using wForm As frmPlugin = NewForm(pData)
            WhenShown(Of frmPlugin)(pAction)
            Return wForm.ShowDialog()
        End Using
    End Function

    ''' <summary>SettingValue に記録された ItemName ごとの Value。</summary>
    Friend Function SavedValues(ByVal pData As DataSet) As Dictionary(Of Object, Object)
        ' ToDictionary throws if an ItemName appears twice.
        Return pData.Tables("SettingValue").Select().ToDictionary(Function(r) r("ItemName"), Function(r) r("Value"))
    End Function

    ''' <summary>
    ''' Each click moves one page on. From the first page, 3 clicks land on tabCalc and 4 on
    ''' tabShowGrid.
    ''' </summary>
    Friend Sub NextPages(ByVal pForm As frmPlugin, ByVal pCount As Integer)
        For i As Integer = 1 To pCount
            pForm.btnNext.PerformClick()
        Next
    End Sub

    ''' <summary>型 T のフォームが開いたら pAction を実行する (モーダルダイアログの操作)。</summary>
    Friend Sub WhenShown(Of T As Form)(ByVal pAction As Action(Of T))
        ' A Windows Forms timer ticks on the UI thread inside whatever message loop is running.
        ' That lets it fire while a modal dialog's ShowDialog or PerformClick is blocking the
        ' test.
        Dim wTimer As New Timer With {.Interval = 50}
        AddHandler wTimer.Tick, Sub()
                                    ' OfType also matches subclasses, and only a visible form
                                    ' counts, so the handler waits until the dialog is actually
                                    ' up.
                                    Dim wForm As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                    If wForm Is Nothing Then Return
                                    ' The timer is disposed before pAction runs, because pAction
                                    ' may open further modal loops in which the timer would
                                    ' otherwise fire again.
                                    wTimer.Dispose()
                                    pAction(wForm)
                                End Sub
        wTimer.Start()
    End Sub

    ''' <summary>追加ボタンを押し、開いた土質ダイアログに土質コードと厚さを入れて登録する。</summary>
    Friend Sub AddLayer(Of T As frmDoshitsuT2)(ByVal pButton As ucButton, ByVal pDoshitsu As Integer, ByVal pLength As Decimal)
        ' The handler must be armed before the click, since the click does not return until the
        ' dialog closes.
        WhenShown(Of T)(Sub(d) EnterLayer(d, pDoshitsu, pLength))
        pButton.PerformClick()
    End Sub

    Friend Sub EnterLayer(ByVal pDialog As frmDoshitsuT2, ByVal pDoshitsu As Integer, ByVal pLength As Decimal)
        pDialog.cmbDoshitsu.SelectedValue = pDoshitsu
        pDialog.numLength.Value = pLength
        pDialog.btnOK.PerformClick()
    End Sub

    Friend Sub SelectRow(ByVal pGrid As ucGridEx, ByVal pIndex As Integer)
        ' Setting CurrentCell selects the row, and the grid must have a "Length" column.
        pGrid.CurrentCell = pGrid.Rows(pIndex).Cells("Length")
    End Sub

    ''' <summary>行をダブルクリックする。</summary>
    Friend Sub DoubleClickRow(ByVal pGrid As ucGridEx, ByVal pIndex As Integer)
        SelectRow(pGrid, pIndex)
        ' OnCellDoubleClick is protected, so it is invoked by reflection to raise CellDoubleClick
        ' on column 0 without mouse input.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(pGrid, {New DataGridViewCellEventArgs(0, pIndex)})
    End Sub

    Friend Function Num(ByVal pBox As ucNumericEditBox) As Decimal
        Return pBox.Value
    End Function

    Friend Function Cell(ByVal pGrid As ucGridEx, ByVal pIndex As Integer, ByVal pKey As String) As Object
        Return pGrid.GetRow(pIndex).Cells(pKey).Value
    End Function

    ''' <summary>名称が pName の明細行の数量。</summary>
    Friend Function Suryo(ByVal pForm As frmPlugin, ByVal pName As String) As Double
        For i As Integer = 0 To pForm.grdSekoLineItem.RowCount - 1
            ' = between an Object and a String is late-bound. The first row with that name wins
            ' and its quantity is converted to Double. If no row matches, an ArgumentException
            ' carrying the name is thrown.
            If Cell(pForm.grdSekoLineItem, i, "Name") = pName Then Return Cell(pForm.grdSekoLineItem, i, "Suryo")
        Next
        Throw New ArgumentException(pName)
    End Function
End Module
