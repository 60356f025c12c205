' 代替（スタブ）: frmOption が呼ぶ My.Computer.FileSystem の CopyFile と DeleteFile の代わり。
' Mono の Microsoft.VisualBasic では、UI を指定した My.Computer.FileSystem.CopyFile が
' 内部で CopyDirectory を呼んで失敗するため、同じ働きの FileIO.FileSystem のメソッドに渡す。
' My.MyComputer の部分クラスなので、プログラム（src/CT2013E.vbproj）と一緒にコンパイルする。
Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property FileSystem As FileSystemProxy
            Get
                Return New FileSystemProxy
            End Get
        End Property

        Friend Class FileSystemProxy
            Public Sub CopyFile(ByVal sSourceFileName As String, ByVal sDestinationFileName As String, _
                                ByVal showUI As FileIO.UIOption, ByVal onUserCancel As FileIO.UICancelOption)
                FileIO.FileSystem.CopyFile(sSourceFileName, sDestinationFileName, showUI, onUserCancel)
            End Sub

            Public Sub DeleteFile(ByVal sFile As String, ByVal showUI As FileIO.UIOption, _
                                  ByVal recycle As FileIO.RecycleOption, ByVal onUserCancel As FileIO.UICancelOption)
                FileIO.FileSystem.DeleteFile(sFile, showUI, recycle, onUserCancel)
            End Sub
        End Class
    End Class
End Namespace
