''' <summary>
''' ホストプログラムの役をする例。データファイル (表 Item, SekoItem, SekoLineItem, SettingValue の XML)
''' を読み、frmPlugin に渡して開く。登録 (OK) ならファイルに書き戻して明細の数量を表示する。
''' </summary>
Module Host

    <STAThread()>
    Function Main(ByVal args() As String) As Integer
        ' Any argument count other than one prints usage and exits with code 2; a cancelled dialog
        ' and a normal run both return 0.
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: Host.exe DATAFILE.xml")
            Return 2
        End If
        Dim wData As New DataSet
        wData.ReadXml(args(0))
        ' Only the first Item row is read, so the Item table must hold at least one row or this
        ' line throws.
        Dim wItem As DataRow = wData.Tables("Item").Rows(0)

        ' Every table and value is assigned before ShowDialog because the form's Load handler
        ' binds SekoLineItemEditTable and reads SettingValue.
        Dim wForm As New HighPressureInjection_DoublePipe.frmPlugin
        wForm.SekoItem = wData.Tables("SekoItem")
        wForm.SekoLineItemEditTable = wData.Tables("SekoLineItem")
        wForm.SettingValue = wData.Tables("SettingValue")
        wForm.SekisanSuryo = wItem("SekisanSuryo")
        wForm.SekoItemID = wItem("SekoItemID")

        If wForm.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Console.WriteLine("キャンセルされました。何も変更していません。")
            Return 0
        End If
        ' WriteSchema stores the column types with the data, so the next ReadXml of this file gets
        ' typed columns back.
        wData.WriteXml(args(0), XmlWriteMode.WriteSchema)
        For Each wLine As DataRow In wForm.SekoLineItemEditTable.Rows
            ' Each line's SekoItemID must match an ID in SekoItem, or the (0) index throws.
            Dim wSeko As DataRow = wForm.SekoItem.Select("ID = " & CInt(wLine("SekoItemID")))(0)
            Console.WriteLine("{0}" & vbTab & "{1}" & vbTab & "{2}", wSeko("Name"), wSeko("Unit"), wLine("Suryo"))
        Next
        Return 0
    End Function

End Module
