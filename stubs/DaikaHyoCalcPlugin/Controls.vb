' Stand-in for the host program's plug-in library (DaikaHyoCalcPlugin): the form base and the
' controls that the plug-in's designer code uses, on the Janus stand-ins.
Imports Janus.Windows.Ribbon

''' <summary>MoveFocusNextKey / MoveFocusPrevKey で次 / 前のコントロールへ移動するフォーム (KeyPreview 時)。</summary>
Public Class FormEx
    Inherits Form
    Public Property MoveFocusNextKey As Keys
    Public Property MoveFocusPrevKey As Keys

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        If e.KeyData = MoveFocusNextKey OrElse e.KeyData = MoveFocusPrevKey Then
            SelectNextControl(ActiveControl, e.KeyData = MoveFocusNextKey, True, True, True)
            e.Handled = True
        End If
    End Sub
End Class

''' <summary>見出しを隠せて、表示したページを記録し PrevPage で戻れるタブ。</summary>
Public Class ucTab
    Inherits Janus.Windows.UI.Tab.UITab
    Private ReadOnly mPageRecord As New Stack(Of Janus.Windows.UI.Tab.UITabPage)
    Private mRecording As Boolean
    Private mGoingBack As Boolean
    Private mShownPage As Janus.Windows.UI.Tab.UITabPage

    Public Property ShowTabs As Boolean
        Get
            Return Headers.Visible
        End Get
        Set(ByVal value As Boolean)
            Headers.Visible = value
        End Set
    End Property

    Public Sub InitPageRecord()
        mPageRecord.Clear()
        mShownPage = SelectedTab
        mRecording = True
    End Sub

    Public Sub PrevPage()
        If mPageRecord.Count = 0 Then Return
        mGoingBack = True
        SelectedTab = mPageRecord.Pop()
        mGoingBack = False
    End Sub

    Protected Overrides Sub OnSelectedTabChanged(ByVal e As Janus.Windows.UI.Tab.TabEventArgs)
        If mRecording AndAlso Not mGoingBack Then mPageRecord.Push(mShownPage)
        mShownPage = SelectedTab
        MyBase.OnSelectedTabChanged(e)
    End Sub
End Class

''' <summary>行のダブルクリックか Enter で EditExistingRow を起こし、SortID の列で行を上下に入れ替える表。</summary>
Public Class ucGridEx
    Inherits Janus.Windows.GridEX.GridEX
    Public Property CtrlColumn As Object
    Public Property DataFont As Font
    Public Property HeaderFont As Font
    Public Property HeaderPrint As Boolean
    Public Property LeftMargin As Single
    Public Property TopMargin As Single
    Public Property PrintHeight As Single
    Public Property PrintWidth As Single
    Public Property SortID As String
    Public Property TagCount As Integer
    Public Property TagLine As Boolean
    Public Property Message As String
    Public Property MessageLabelCommand As LabelCommand
    Public Property MessageObject As Object
    Public Property MessageToolStripStatusLabel As ToolStripStatusLabel
    Public Event EditExistingRow(ByVal sender As Object, ByVal e As EventArgs)

    Protected Overrides Sub OnCellDoubleClick(ByVal e As DataGridViewCellEventArgs)
        MyBase.OnCellDoubleClick(e)
        If e.RowIndex >= 0 Then RaiseEvent EditExistingRow(Me, EventArgs.Empty)
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        If keyData = Keys.Enter AndAlso GetRow() IsNot Nothing Then
            RaiseEvent EditExistingRow(Me, EventArgs.Empty)
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Public Sub UpRowBySortID()
        SwapRowBySortID(-1)
    End Sub

    Public Sub DownRowBySortID()
        SwapRowBySortID(1)
    End Sub

    ''' <summary>現在の行と offset 先の行の SortID を入れ替え、表の DefaultView をその列で並べ替える。</summary>
    Private Sub SwapRowBySortID(ByVal offset As Integer)
        If GetRow() Is Nothing Then Return
        Dim wOther As Integer = CurrentRow.Index + offset
        If wOther < 0 OrElse wOther >= RowCount Then Return
        Dim wRow As DataRow = View(CurrentRow.Index).Row
        Dim wOtherRow As DataRow = View(wOther).Row
        Dim wSortID As Object = wRow(SortID)
        wRow(SortID) = wOtherRow(SortID)
        wOtherRow(SortID) = wSortID
        wRow.Table.DefaultView.Sort = SortID
    End Sub
End Class

Public Class ucComboBox
    Inherits Janus.Windows.EditControls.UIComboBox
    Public Enum Action
        Focus
    End Enum
    Public Property ForcusAction As Action
    Public Property Initialize As Boolean
    Public Property Message As String
    Public Property MessageLabelCommand As LabelCommand
    Public Property MessageObject As Object
    Public Property MessageToolStripStatusLabel As ToolStripStatusLabel
End Class

Public Class ucNumericEditBox
    Inherits Janus.Windows.GridEX.EditControls.NumericEditBox
    Public Enum Action
        Focus
    End Enum
    Public Property ForcusAction As Action
    Public Property SkipByLength As Boolean
    Public Property Message As String
    Public Property MessageLabelCommand As LabelCommand
    Public Property MessageObject As Object
    Public Property MessageToolStripStatusLabel As ToolStripStatusLabel
End Class

Public Class ucButton
    Inherits Janus.Windows.EditControls.UIButton
    Public Property DualText As String
    Public Property DualTextFont As Font
    Public Property DualTextLocation As Point
    Public Property DummyButton As Boolean
    Public Property Message As String
    Public Property MessageLabelCommand As LabelCommand
    Public Property MessageObject As Object
    Public Property MessageToolStripStatusLabel As ToolStripStatusLabel
End Class

Public Class ucGroupBox
    Inherits Janus.Windows.EditControls.UIGroupBox
    Public Property FadeIn As Boolean
    Public Property MinimumHeight As Integer
    Public Property MinimumWidth As Integer
    Public Property SizeStep As Integer
    Public Property TimeStep As Integer
End Class

Public Class ucPanelAutoFit
    Inherits Panel
End Class
