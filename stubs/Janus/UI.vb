' Stand-in for the Janus WinForms UI controls (tabs, buttons, combo boxes, group boxes):
' plain System.Windows.Forms controls with only the members that this project uses.

Namespace Janus.Windows.UI
    Public Enum Office2007ColorScheme
        Black
        DarkGray
    End Enum

    Public Enum VisualStyle
        VS2005
    End Enum
End Namespace

Namespace Janus.Windows.UI.Dock
    Public Enum PanelVisualStyle
        Office2003
    End Enum
End Namespace

Namespace Janus.Windows.EditControls
    Public Enum ComboStyle
        DropDownList
    End Enum

    Public Enum ImageHorizontalAlignment
        Near
    End Enum

    Public Enum ImageVerticalAlignment
        Far
    End Enum

    ''' <summary>値と表示文字列を持つ項目のドロップダウンリスト。</summary>
    Public Class UIComboBox
        Inherits ComboBox
        ''' <summary>
        ''' ComboStyle is only stored, and the constructor always makes the box a drop-down list,
        ''' unlike Janus UIComboBox, where ComboStyle decides whether text can be typed in.
        ''' </summary>
        Public Property ComboStyle As ComboStyle
        Public Property Office2007ColorScheme As Janus.Windows.UI.Office2007ColorScheme
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub
    End Class

    ''' <summary>アイコンがあれば表示するボタン。DialogResult は Button と同じくモーダルフォームを閉じる。</summary>
    Public Class UIButton
        Inherits Button
        Private mIcon As Icon
        Public Property ImageSize As Size = New Size(16, 16)
        Public Property ImageHorizontalAlignment As ImageHorizontalAlignment
        Public Property ImageVerticalAlignment As ImageVerticalAlignment
        Public Property Office2007ColorScheme As Janus.Windows.UI.Office2007ColorScheme
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle

        Public Property Icon As Icon
            Get
                Return mIcon
            End Get
            Set(ByVal value As Icon)
                mIcon = value
                Image = If(value Is Nothing, Nothing, New Bitmap(value.ToBitmap(), ImageSize))
                ' The image always goes above the text, and ImageHorizontalAlignment and
                ' ImageVerticalAlignment are ignored, unlike Janus UIButton, which places the icon
                ' by those two properties.
                TextImageRelation = TextImageRelation.ImageAboveText
            End Set
        End Property
    End Class

    ''' <summary>見出し付きの枠。</summary>
    Public Class UIGroupBox
        Inherits GroupBox
        Implements ISupportInitialize
        Public Property Office2007ColorScheme As Janus.Windows.UI.Office2007ColorScheme
        Public Property VisualStyle As Janus.Windows.UI.Dock.PanelVisualStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace Janus.Windows.UI.Tab
    Public Enum TabVisualStyle
        VS2005
    End Enum

    Public Class TabEventArgs
        Inherits EventArgs
        Public ReadOnly Property Page As UITabPage

        Public Sub New(ByVal page As UITabPage)
            Me.Page = page
        End Sub
    End Class

    Public Class UITabPage
        Inherits Panel
        Public Sub New()
            Dock = DockStyle.Fill
            Visible = False
        End Sub
    End Class

    Public Class UITabPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of UITabPage)
        Private ReadOnly mOwner As UITab

        Public Sub New(ByVal owner As UITab)
            mOwner = owner
        End Sub

        Public Sub AddRange(ByVal pages() As UITabPage)
            For Each wPage In pages
                Add(wPage)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As UITabPage)
            MyBase.InsertItem(index, item)
            mOwner.AddPage(item)
        End Sub
    End Class

    ''' <summary>選択中のページだけを表示するタブ。見出しはページごとのボタンの帯。</summary>
    Public Class UITab
        Inherits Control
        Implements ISupportInitialize
        Private mSelected As UITabPage
        Protected ReadOnly Headers As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Public ReadOnly Property TabPages As UITabPageCollection
        Public Property Office2007ColorScheme As Janus.Windows.UI.Office2007ColorScheme
        Public Property VisualStyle As TabVisualStyle
        Public Event SelectedTabChanged(ByVal sender As Object, ByVal e As TabEventArgs)

        Public Sub New()
            TabPages = New UITabPageCollection(Me)
            Controls.Add(Headers)
        End Sub

        Friend Sub AddPage(ByVal page As UITabPage)
            Controls.Add(page)
            page.BringToFront()
            Headers.Items.Add(page.Text, Nothing, Sub() SelectedTab = page)
            If mSelected Is Nothing Then SelectedTab = page
        End Sub

        Public Property SelectedTab As UITabPage
            Get
                Return mSelected
            End Get
            Set(ByVal value As UITabPage)
                If value Is mSelected Then Return
                If mSelected IsNot Nothing Then mSelected.Visible = False
                mSelected = value
                mSelected.Visible = True
                OnSelectedTabChanged(New TabEventArgs(value))
            End Set
        End Property

        Protected Overridable Sub OnSelectedTabChanged(ByVal e As TabEventArgs)
            RaiseEvent SelectedTabChanged(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For i = 0 To TabPages.Count - 1
                Headers.Items(i).Text = TabPages(i).Text
            Next
        End Sub
    End Class
End Namespace
