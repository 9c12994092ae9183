''' <summary>土質条件の型付きデータセット。表 Doshitsu: sortId (並び順), Doshitsu (土質コード), Length (厚さ m)。</summary>
Public Class dstDoshitsu
    Inherits DataSet
    ''' <summary>
    ''' The table is created along with the dataset and added to Tables in the constructor, so
    ''' Doshitsu is never Nothing.
    ''' </summary>
    Public ReadOnly Property Doshitsu As New DoshitsuDataTable

    Public Sub New()
        Tables.Add(Doshitsu)
    End Sub

    Public Class DoshitsuDataTable
        Inherits DataTable
        ''' <summary>
        ''' Callers get the column name from here, as getNewID is given sortIdColumn.ColumnName when
        ''' numbering a new row.
        ''' </summary>
        Public ReadOnly Property sortIdColumn As DataColumn

        Public Sub New()
            MyBase.New("Doshitsu")
            sortIdColumn = Columns.Add("sortId", GetType(Integer))
            Columns.Add("Doshitsu", GetType(Integer))
            Columns.Add("Length", GetType(Decimal))
        End Sub

        ''' <summary>
        ''' Overriding both NewRowFromBuilder and GetRowType makes NewRow and Select return
        ''' DoshitsuRow, so callers can use the typed properties below.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New DoshitsuRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(DoshitsuRow)
        End Function
    End Class

    Public Class DoshitsuRow
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property sortId As Integer
            Get
                ' CInt and CDec throw on DBNull, so a row must have all three columns set before
                ' any getter is read.
                Return CInt(Me("sortId"))
            End Get
            Set(ByVal value As Integer)
                Me("sortId") = value
            End Set
        End Property

        Public Property Doshitsu As Integer
            Get
                Return CInt(Me("Doshitsu"))
            End Get
            Set(ByVal value As Integer)
                Me("Doshitsu") = value
            End Set
        End Property

        Public Property Length As Decimal
            Get
                Return CDec(Me("Length"))
            End Get
            Set(ByVal value As Decimal)
                Me("Length") = value
            End Set
        End Property
    End Class
End Class
