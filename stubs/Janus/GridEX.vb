' Stand-in for the Janus GridEX grid and its numeric edit box: a DataGridView and a TextBox
' with only the members that this project uses.

Namespace Janus.Windows.GridEX
    Public Enum Office2007ColorScheme
        DarkGray
    End Enum

    Public Enum VisualStyle
        Office2007
    End Enum

    Public Enum InheritableBoolean
        [True]
    End Enum

    Public Enum HideSelection
        Highlight
    End Enum

    Public Enum NumericEditValueType
        TwoDigit_Float
    End Enum

    Public Class GridEXFormatStyle
        Public Property BackColor As Color
    End Class

    ''' <summary>
    ''' 表示する列の定義。LayoutString は次の形の XML:
    ''' &lt;Layout&gt;&lt;Column Key="..." Caption="..." DataMember="(結合する列、なければ非結合)" Visible="False"/&gt;&lt;/Layout&gt;
    ''' </summary>
    Public Class GridEXLayout
        Public Property LayoutString As String
    End Class

    Public Class RowLoadEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As GridEXRow

        Public Sub New(ByVal row As GridEXRow)
            Me.Row = row
        End Sub
    End Class

    Public Class GridEXRow
        Private ReadOnly mGrid As GridEX
        Private ReadOnly mData As DataRowView

        Friend Sub New(ByVal grid As GridEX, ByVal data As DataRowView)
            mGrid = grid
            mData = data
        End Sub

        Public ReadOnly Property Cells(ByVal key As String) As GridEXCell
            Get
                Return New GridEXCell(mGrid, mData, mGrid.Columns(key).DataPropertyName, key)
            End Get
        End Property
    End Class

    ''' <summary>結合列はデータ行の値、非結合列はグリッドが行ごとに持つ値。</summary>
    Public Class GridEXCell
        Private ReadOnly mGrid As GridEX
        Private ReadOnly mData As DataRowView
        Private ReadOnly mField As String
        Private ReadOnly mKey As String

        Friend Sub New(ByVal grid As GridEX, ByVal data As DataRowView, ByVal field As String, ByVal key As String)
            mGrid = grid
            mData = data
            mField = field
            mKey = key
        End Sub

        Public Property Value As Object
            Get
                If mField <> "" Then Return mData.Row(mField)
                Dim wValue As Object = Nothing
                mGrid.UnboundValues.TryGetValue(Tuple.Create(mData.Row, mKey), wValue)
                Return wValue
            End Get
            Set(ByVal value As Object)
                If mField <> "" Then
                    mData.Row(mField) = value
                Else
                    mGrid.UnboundValues(Tuple.Create(mData.Row, mKey)) = value
                    mGrid.Invalidate()
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' DataSet の表または DataView に結合する表。行はデータビューから直接読むので、コードが
    ''' 行を追加・削除した直後から RowCount と GetRow が追随する。LoadingRow は結合した時と、
    ''' 行が追加・変更された時に、その行ごとに発生する。
    ''' </summary>
    Public Class GridEX
        Inherits DataGridView
        Private mSource As Object
        Private mMember As String
        Private mLayout As GridEXLayout
        Private WithEvents mView As DataView
        Friend ReadOnly UnboundValues As New Dictionary(Of Tuple(Of DataRow, String), Object)
        Public Event LoadingRow(ByVal sender As Object, ByVal e As RowLoadEventArgs)
        ''' <summary>
        ''' AllowEdit, GroupByBoxVisible, VisualStyle and the colour scheme are only stored in this
        ''' stub. The grid stays read-only, as the constructor sets it, and it draws as a plain
        ''' DataGridView. In Janus GridEX these properties decide whether cells can be edited,
        ''' whether the group-by box shows, and how the grid looks.
        ''' </summary>
        Public Property AllowEdit As InheritableBoolean
        Public Property AlternatingColors As Boolean
        Public ReadOnly Property AlternatingRowFormatStyle As New GridEXFormatStyle
        Public ReadOnly Property SelectedFormatStyle As New GridEXFormatStyle
        Public Property ColumnSetHeaders As InheritableBoolean
        Public Property EmptyRows As Boolean
        Public Property GroupByBoxVisible As Boolean
        Public Property HideSelection As HideSelection
        Public Property Hierarchical As Boolean
        Public Property RowHeight As Single
        Public Property Office2007ColorScheme As Office2007ColorScheme
        Public Property VisualStyle As VisualStyle

        Public Sub New()
            AutoGenerateColumns = False
            Me.ReadOnly = True
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            RowHeadersVisible = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            MultiSelect = False
        End Sub

        Public Property ColumnAutoResize As Boolean
            Get
                Return AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            End Get
            Set(ByVal value As Boolean)
                AutoSizeColumnsMode = If(value, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            End Set
        End Property

        Public Shadows Property DataSource As Object
            Get
                Return mSource
            End Get
            Set(ByVal value As Object)
                SetDataBinding(value, mMember)
            End Set
        End Property

        Public Shadows Property DataMember As String
            Get
                Return mMember
            End Get
            Set(ByVal value As String)
                SetDataBinding(mSource, value)
            End Set
        End Property

        Public Property DesignTimeLayout As GridEXLayout
            Get
                Return mLayout
            End Get
            Set(ByVal value As GridEXLayout)
                mLayout = value
                Columns.Clear()
                For Each wColumn In XElement.Parse(value.LayoutString).<Column>
                    Dim wNew As New DataGridViewTextBoxColumn With {.Name = wColumn.@Key, .HeaderText = wColumn.@Caption,
                        .DataPropertyName = wColumn.@DataMember, .Visible = wColumn.@Visible <> "False",
                        .SortMode = DataGridViewColumnSortMode.NotSortable}
                    Columns.Add(wNew)
                Next
            End Set
        End Property

        ''' <summary>DataSet なら member の表に、DataView ならそのビューに結合する。Nothing で結合を外す。</summary>
        Public Sub SetDataBinding(ByVal source As Object, ByVal member As String)
            mSource = source
            mMember = member
            mView = Nothing
            If TypeOf source Is DataView Then
                mView = source
            ElseIf TypeOf source Is DataSet Then
                Dim wTables = CType(source, DataSet).Tables
                If member <> "" Then
                    mView = wTables(member).DefaultView
                ElseIf wTables.Count > 0 Then
                    mView = wTables(0).DefaultView
                End If
            End If
            UnboundValues.Clear()
            MyBase.DataSource = mView
            LoadAllRows()
        End Sub

        ''' <summary>結合しているデータビュー。</summary>
        Protected ReadOnly Property View As DataView
            Get
                Return mView
            End Get
        End Property

        Public Shadows ReadOnly Property RowCount As Integer
            Get
                Return If(mView Is Nothing, 0, mView.Count)
            End Get
        End Property

        Public Function GetRow(ByVal index As Integer) As GridEXRow
            Return New GridEXRow(Me, mView(index))
        End Function

        ''' <summary>現在の行。行がなければ Nothing。</summary>
        Public Function GetRow() As GridEXRow
            If CurrentRow Is Nothing OrElse CurrentRow.Index >= RowCount Then Return Nothing
            Return GetRow(CurrentRow.Index)
        End Function

        Private Sub LoadAllRows()
            For i = 0 To RowCount - 1
                RaiseEvent LoadingRow(Me, New RowLoadEventArgs(GetRow(i)))
            Next
        End Sub

        Private Sub mView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles mView.ListChanged
            Select Case e.ListChangedType
                Case System.ComponentModel.ListChangedType.ItemAdded, System.ComponentModel.ListChangedType.ItemChanged
                    If e.NewIndex >= 0 AndAlso e.NewIndex < RowCount Then RaiseEvent LoadingRow(Me, New RowLoadEventArgs(GetRow(e.NewIndex)))
                Case System.ComponentModel.ListChangedType.Reset
                    LoadAllRows()
            End Select
        End Sub

        Protected Overrides Sub OnCellFormatting(ByVal e As DataGridViewCellFormattingEventArgs)
            Dim wColumn = Columns(e.ColumnIndex)
            If wColumn.DataPropertyName = "" AndAlso e.RowIndex >= 0 AndAlso e.RowIndex < RowCount Then
                e.Value = GetRow(e.RowIndex).Cells(wColumn.Name).Value
            End If
            MyBase.OnCellFormatting(e)
        End Sub
    End Class
End Namespace

Namespace Janus.Windows.GridEX.EditControls
    ''' <summary>数値の入力欄。Value は数値または数値の文字列を受け取り、FormatString で表示する。</summary>
    Public Class NumericEditBox
        Inherits TextBox
        Private mValue As Decimal
        Private mShowing As Boolean
        Private mFormatString As String = "0.00"
        Public Property ValueType As NumericEditValueType
        Public Property Office2007ColorScheme As Office2007ColorScheme
        Public Property VisualStyle As VisualStyle
        Public Event ValueChanged(ByVal sender As Object, ByVal e As EventArgs)

        Public Sub New()
            TextAlign = HorizontalAlignment.Right
            ShowValue()
        End Sub

        Public Property FormatString As String
            Get
                Return mFormatString
            End Get
            Set(ByVal value As String)
                mFormatString = value
                ShowValue()
            End Set
        End Property

        Public Property Value As Object
            Get
                Return mValue
            End Get
            Set(ByVal value As Object)
                SetValue(CDec(value))
                ShowValue()
            End Set
        End Property

        Private Sub SetValue(ByVal value As Decimal)
            If value = mValue Then Return
            mValue = value
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub ShowValue()
            mShowing = True
            Text = mValue.ToString(mFormatString)
            mShowing = False
        End Sub

        ''' <summary>入力された文字列が数値なら、その時点で値にする。</summary>
        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Dim wValue As Decimal
            If Not mShowing AndAlso Decimal.TryParse(Text, wValue) Then SetValue(wValue)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            ShowValue()
            MyBase.OnLeave(e)
        End Sub
    End Class
End Namespace
