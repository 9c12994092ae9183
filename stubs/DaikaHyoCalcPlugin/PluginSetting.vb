' Stand-in for the host program's plug-in library (DaikaHyoCalcPlugin): the matches of line
' items to categories, the plug-ins' saved values and the quantities in the host's tables.

''' <summary>突合せの区分。</summary>
Public Class PluginCompare
    Public Enum 人件費
        土木一般世話役
        特殊作業員
        普通作業員
    End Enum

    Public Enum 材料費
        注入材料
    End Enum

    Public Enum 運転単価
        二重管専用マシン
        超高圧ポンプ
        空気圧縮機
        トラッククレーン賃料
    End Enum
End Class

''' <summary>区分 (Category) ごとに、ユーザーが突合せた明細の名称 (Name) を持つ。</summary>
Public Class dstPluginSetting
    Inherits DataSet

    Public Sub New()
        DataSetName = "dstPluginSetting"
        Dim wTable As DataTable = Tables.Add("PluginSetting")
        wTable.PrimaryKey = {wTable.Columns.Add("Category", GetType(String))}
        wTable.Columns.Add("Name", GetType(String))
    End Sub

    Private Shared Function CategoryKey(ByVal pCategory As [Enum]) As String
        Return pCategory.GetType().Name & "." & pCategory.ToString()
    End Function

    ''' <summary>区分に記録された名称。なければ Nothing。</summary>
    Public Function GetMatch(ByVal pCategory As [Enum]) As Object
        Dim wRow As DataRow = Tables(0).Rows.Find(CategoryKey(pCategory))
        Return If(wRow Is Nothing, Nothing, wRow("Name"))
    End Function

    Public Sub SetMatch(ByVal pCategory As [Enum], ByVal pName As String)
        Dim wRow As DataRow = Tables(0).Rows.Find(CategoryKey(pCategory))
        If wRow Is Nothing Then
            Tables(0).Rows.Add(CategoryKey(pCategory), pName)
        Else
            wRow("Name") = pName
        End If
    End Sub
End Class

''' <summary>突合せ結果の保存先。このスタンドインでは PluginSettingFile の XML ファイル。</summary>
Public Module MySQL_Server
    Public PluginSettingFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PluginSetting.xml")

    ''' <summary>記録された突合せを読み込む。ファイルがなければ、まだ何も記録されていない。</summary>
    Public Sub ReadPluginSetting(ByVal pSetting As DataSet)
        pSetting.Clear()
        If IO.File.Exists(PluginSettingFile) Then pSetting.ReadXml(PluginSettingFile)
    End Sub

    Public Sub WritePluginSetting(ByVal pSetting As DataSet)
        pSetting.WriteXml(PluginSettingFile)
    End Sub
End Module

Public Module modPlugin
    ''' <summary>明細行の非結合列 Name と Unit を、SekoItemID の一致する SekoItem の行から埋める。</summary>
    Public Sub grdSekoLineItem_LoadingRow(ByVal SekoItem As DataTable, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs)
        For Each wItem As DataRow In SekoItem.Rows
            If CInt(wItem("ID")) = CInt(e.Row.Cells("SekoItemID").Value) Then
                e.Row.Cells("Name").Value = wItem("Name")
                e.Row.Cells("Unit").Value = wItem("Unit")
            End If
        Next
    End Sub

    ''' <summary>コンボボックスに明細の名称を並べ、区分に記録された名称があればそれを選ぶ。</summary>
    Public Sub SetComboBox(ByVal pSetting As dstPluginSetting, ByVal pGrid As ucGridEx, ByVal pCombo As ucComboBox, ByVal pCategory As [Enum])
        pCombo.Items.Clear()
        For i As Integer = 0 To pGrid.RowCount - 1
            pCombo.Items.Add(Convert.ToString(pGrid.GetRow(i).Cells("Name").Value))
        Next
        pCombo.SelectedItem = pSetting.GetMatch(pCategory)
    End Sub

    Public Sub RecordComboBox(ByVal pSetting As dstPluginSetting, ByVal pCombo As ucComboBox, ByVal pCategory As [Enum])
        pSetting.SetMatch(pCategory, pCombo.Text)
    End Sub

    ''' <summary>そのプラグインが記録した SettingValue の行。</summary>
    Public Function GetSettingValueRow(ByVal SettingValue As DataTable, ByVal pPluginName As String) As DataRow()
        Return SettingValue.Select().Where(Function(r) pPluginName.Equals(r("PluginName"))).ToArray()
    End Function

    ''' <summary>rows の中で ItemName が一致する行の Value を書き換え、なければ SettingValue に行を加える。</summary>
    Public Sub RecordSettingValue(ByVal SettingValue As DataTable, ByVal pRows() As DataRow, ByVal pPluginName As String,
                                  ByVal pItemName As String, ByVal pValue As String, ByVal pSekoItemID As Integer)
        Dim wRow As DataRow = pRows.FirstOrDefault(Function(r) pItemName.Equals(r("ItemName")))
        If wRow Is Nothing Then
            wRow = SettingValue.NewRow()
            wRow("PluginName") = pPluginName
            wRow("ItemName") = pItemName
            wRow("SekoItemID") = pSekoItemID
            SettingValue.Rows.Add(wRow)
        End If
        wRow("Value") = pValue
    End Sub

    ''' <summary>名称が name の明細行すべての数量を suryo にする。該当がなければ何も変えない。</summary>
    Public Sub UpDateSekoLineItem(ByVal pTable As DataTable, ByVal pGrid As ucGridEx, ByVal pName As String, ByVal pSuryo As Decimal)
        For i As Integer = 0 To pGrid.RowCount - 1
            If pName.Equals(pGrid.GetRow(i).Cells("Name").Value) Then pGrid.GetRow(i).Cells("Suryo").Value = pSuryo
        Next
    End Sub
End Module
