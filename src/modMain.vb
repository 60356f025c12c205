''' <summary>
''' Entry point: loads registry settings into pb_typSubject, then runs the main form.
''' </summary>
Module modMain

    'プログラムの開始：設定を読み込んでメイン画面を開く
    Public Sub Main()
        ReadRegistry()
        Application.Run(New frmMain)
    End Sub

End Module
