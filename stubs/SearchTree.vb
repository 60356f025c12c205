' 代替（スタブ）: 入手できない外部コントロール SearchTreeLib.SearchTree の代わり。
' デザイナが設定するのは DataGrid のプロパティだけなので、DataGrid をそのまま継承する。
Namespace SearchTreeLib
    Public Class SearchTree
        Inherits System.Windows.Forms.DataGrid
    End Class
End Namespace
