' Opens the trimmed path typed in the text box only to provoke a read failure, logs the path to
' the list box, then logs a fixed message for a missing folder or file, or the exception text
' otherwise.
Imports System.IO

Public Class ThrowCatch

#Region "プロパティ"

#End Region
#Region "メソッド"
    ''' <summary>
    ''' 例外を発生させる。
    ''' </summary>
    Private Sub Exception_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exception_Button.Click
        Try
            ' 例外を発生させるために存在しないファイル名を使用する
            Me.Result_ListBox.Items.Add(Me.FileName_TextBox.Text.Trim)
            ' An empty path throws ArgumentException from the constructor, which falls through to
            ' the general handler.
            Dim sr As New StreamReader(Me.FileName_TextBox.Text.Trim)
            sr.Dispose()
            ' ドライブ又はフォルダが存在しない場合の例外を捕捉
        Catch dnf As DirectoryNotFoundException
            Me.Result_ListBox.Items.Add("ドライブ又はフォルダが存在しません。")
            ' ファイルが存在しない場合の例外を捕捉
        Catch fnf As FileNotFoundException
            Me.Result_ListBox.Items.Add("ファイルが存在しません。")
            ' その他予期した例外
        Catch ex As Exception
            AddListBox(ex)
        End Try
    End Sub

    ''' <summary>
    ''' リストボックスにメッセージを書く
    ''' </summary>
    Private Sub AddListBox(ByVal ex As Exception)
        Me.Result_ListBox.Items.Add("message" & vbTab & "⇒" & ex.Message)
    End Sub

#End Region
End Class
