' 代替（スタブ）: 入手できない外部コントロール RichTextBoxExLib.clsRichTextBoxEx の代わり。
' RichTextBox に、デザイナが設定する AgreementWord だけを足したもの。
Namespace RichTextBoxExLib
    Public Class clsRichTextBoxEx
        Inherits System.Windows.Forms.RichTextBox

        Public Property AgreementWord As Boolean
    End Class
End Namespace
