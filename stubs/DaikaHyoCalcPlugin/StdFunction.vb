' Stand-in for the host program's plug-in library (DaikaHyoCalcPlugin): its general functions.

Public Module modStdFunction
    ''' <summary>digits 桁に四捨五入する (0.5 は 0 から遠い方へ)。</summary>
    Public Function OrRound(ByVal value As Decimal, ByVal digits As Integer) As Decimal
        Return Math.Round(value, digits, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>列の最大値 + 1。行がなければ 1。</summary>
    Public Function getNewID(ByVal table As DataTable, ByVal column As String) As Integer
        Dim wMax As Object = table.Compute("Max(" & column & ")", Nothing)
        Return If(IsDBNull(wMax), 1, CInt(wMax) + 1)
    End Function
End Module

Public Module ErrorProcedure
    ''' <summary>DBNull の列を、その型の空の値 ("" か 0) にする。</summary>
    Public Sub OrValidate(ByVal row As DataRow)
        For Each wColumn As DataColumn In row.Table.Columns
            If IsDBNull(row(wColumn)) Then row(wColumn) = If(wColumn.DataType Is GetType(String), CObj(""), 0)
        Next
    End Sub
End Module
