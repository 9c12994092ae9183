''' <summary>プラグインの名称と、記録する値のキー。</summary>
Public Class Plugin
    ''' <summary>フォームのタイトル。</summary>
    Public ReadOnly Property Name As String = "高圧噴射注入工 二重管工法"

    ''' <summary>SettingValue に記録する値のプラグイン名。</summary>
    Public ReadOnly Property PluginName As String = "HighPressureInjection_DoublePipe"
End Class
