Imports DaikaHyoCalcPlugin

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPlugin
    Inherits DaikaHyoCalcPlugin.FormEx

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These public fields have no initializers, so the arrays and tables are Nothing until
    ''' assigned. Indexing or reading rows from one that is still Nothing throws
    ''' NullReferenceException.
    ''' </summary>
    Public BugakariLineItemRow() As DataRow
    Public SekoLineItemEditTable As DataTable
    Public SekoLineItem As DataTable
    Public SekoItem As DataTable
    Public KikaiSonryo As DataTable
    ''' <summary>
    ''' Integer fields that are never set read as 0, not Nothing.
    ''' </summary>
    Public SekisanSuryo As Integer
    Public SettingValue As DataTable
    Public SekoItemID As Integer
    ''' <summary>
    ''' At class level Dim is Private, so this field is visible only inside this form.
    ''' </summary>
    Dim Plugin As Plugin

    ''' <summary>
    ''' This array is also Nothing until assigned, like the public arrays above.
    ''' </summary>
    Dim SettingValueRow() As DataRow

    '機械損料ID
    Dim kikaiSonryoID As Integer
    ''' <summary>
    ''' This constant has no As clause, so its type comes from the literal: an Integer with value 1.
    ''' </summary>
    Const StdSuryo = 1

    ''' <summary>
    ''' None of the control fields above uses New, so each is Nothing until something assigns it.
    ''' InitializeComponent is the only call here and runs before any other form code can reach a
    ''' control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes MyBase.Dispose run even if disposing the component container throws, so
        ' the base form is always torn down.
        Try
            ' When disposing is False this is the finalizer path, and managed objects must not be
            ' touched. components can be Nothing, so it is tested first, and AndAlso skips that
            ' test when disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The same disposing flag is passed on, so the base class takes the same
            ' managed-or-finalizer path as this override.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
