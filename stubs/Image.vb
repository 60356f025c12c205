' 代替（スタブ）: frmOption が呼ぶ System.Drawing.Image.FromFile の代わり。
' Mono の libgdiplus は "\" 区切りのパスを読めない（MONO_IOMAP も効かない）ため、
' 区切り文字を実行環境のものに直してから System.Drawing.Image.FromFile に渡す。
' 名前空間 CT2013E に置くので、frmOption の Image はこちらを指す。
Namespace CT2013E
    Public Class Image
        Public Shared Function FromFile(ByVal sFileName As String) As System.Drawing.Image
            Return System.Drawing.Image.FromFile(sFileName.Replace("\"c, System.IO.Path.DirectorySeparatorChar))
        End Function
    End Class
End Namespace
