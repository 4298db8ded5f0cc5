''' <summary>
''' ファイル操作の共通処理
''' </summary>
Module modFileOperation

    ''' <summary>
    ''' 保存ファイル名を選択させる（キャンセル時は空文字）
    ''' </summary>
    Friend Function getSaveFileName(ByVal initialDirectory As String, ByVal fileName As String, ByVal title As String) As String
        Dim sfd As New SaveFileDialog
        sfd.FileName = fileName
        sfd.InitialDirectory = initialDirectory
        sfd.Filter = "CSVファイル(*.csv)|*.csv|すべてのファイル(*.*)|*.*"
        sfd.FilterIndex = 1
        sfd.Title = title
        sfd.RestoreDirectory = True
        ' 上書き確認は呼び出し元で行う
        sfd.OverwritePrompt = False
        sfd.CheckPathExists = True

        ' Any dialog result other than OK, such as Cancel, falls through to the empty string.
        If sfd.ShowDialog() = DialogResult.OK Then
            Return sfd.FileName
        End If
        Return ""
    End Function

    ''' <summary>
    ''' CSVのセル文字列を作成する（ダブルクォートで囲み、中のダブルクォートは二重にする）
    ''' </summary>
    Friend Function getCsvCellString(ByVal value As Object) As String
        ' Null and DBNull both yield an empty quoted cell, so a missing value still keeps its
        ' column position.
        If IsDBNull(value) OrElse value Is Nothing Then
            Return """"""
        End If
        ' Example: the text a"b becomes "a""b", and the outer quotes keep any commas or line
        ' breaks inside one cell.
        Return """" & value.ToString.Replace("""", """""") & """"
    End Function

End Module
