Namespace Global.CalraDor

    ''' <summary>
    ''' 例外と警告をユーザーに知らせる。
    ''' </summary>
    Public Module DebugUtil

        ''' <summary>
        ''' 例外をデバッグ出力に書き、isShowMessage が True ならエラーのメッセージボックスでも知らせる。
        ''' </summary>
        Public Sub CatchException(ByVal ex As Exception, ByVal isShowMessage As Boolean)
            System.Diagnostics.Debug.WriteLine(ex.ToString())
            If isShowMessage Then
                MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Sub

        ''' <summary>
        ''' 警告のメッセージボックスに text を OK ボタン付きで出す。
        ''' </summary>
        Public Sub ShowMessageWarning(ByVal text As String)
            MessageBox.Show(text, "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Sub

    End Module

End Namespace
