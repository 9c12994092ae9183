Imports DaikaHyoCalcPlugin

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPlugin
    Inherits DaikaHyoCalcPlugin.FormEx

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Public so that code outside the form can set or read these rows, tables and numbers
    ''' directly; nothing shown here fills them.
    ''' </summary>
    Public BugakariLineItemRow() As DataRow
    Public SekoLineItemEditTable As DataTable
    Public SekoLineItem As DataTable
    Public SekoItem As DataTable
    Public KikaiSonryo As DataTable
    Public SekisanSuryo As Integer
    Public SettingValue As DataTable
    Public SekoItemID As Integer
    Dim Plugin As Plugin

    Dim SettingValueRow() As DataRow

    '機械損料ID
    Dim kikaiSonryoID As Integer
    Const StdSuryo = 1

    ''' <summary>
    ''' The debugger steps over this constructor because of this attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call, not from the finalizer,
            ' and only when the designer created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base form dispose even if releasing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
