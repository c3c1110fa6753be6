' Passes the path confirmed in the open-file dialog to ファイル読込処理 for loading.
Option Explicit On

Partial Public Class ツール本体
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' FileOk fires before the dialog closes; e.Cancel stays unset, so it closes regardless.
    ''' </summary>
    Private Sub 乱数設定読込OpenFileDialog_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles 乱数設定読込OpenFileDialog.FileOk
        ファイル読込処理(乱数設定読込OpenFileDialog.FileName)
    End Sub

End Class
