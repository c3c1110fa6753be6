' A Windows form whose constructor builds the controls set up in its other partial declaration.
Partial Public Class ツール本体
    Inherits System.Windows.Forms.Form

    Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

End Class
