' 代替（スタブ）: 入手できない外部コントロール DataGridExLib.clsDataGridEx の代わり。
' デザイナが設定するのは DataGrid のプロパティだけなので、DataGrid をそのまま継承する。
Namespace DataGridExLib
    Public Class clsDataGridEx
        Inherits System.Windows.Forms.DataGrid
    End Class
End Namespace
