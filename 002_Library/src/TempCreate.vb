' Reads a Shift_JIS CSV file line by line, passes each comma-separated field through
' CommonHenkan.DecryptString, and writes the rebuilt text to TEMP.csv in a given folder. The
' temporary path is stored in Common.TempFilePass, and TempDelete later removes the file through
' that path. csvRead must therefore run, through csvWrite, before TempDelete has a file to delete.
Imports System
Imports System.Text

Public Class TempCreate

    '1.CSVファイルの読み込み
    Public Shared Sub csvRead(ByRef FilePass As String _
                              , ByRef FoldarPass As String)

        'CSVファイルを１行ずつ読み込む
        Dim RowData As String
        Dim wordS() As String
        Dim WordMaxNum As Integer
        Dim loop1 As Integer
        Dim loop2 As Integer
        Dim WriteSel As String = ""

        'CSVファイルの読み込み(カンマ区切り)
        Dim MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(FilePass, System.Text.Encoding.GetEncoding("Shift_JIS"))
        MyReader.TextFieldType = FileIO.FieldType.Delimited

        'カンマ区切り
        MyReader.SetDelimiters(New String() {","})

        'CSVファイルの最後まで読み込み
        While (Not MyReader.EndOfData)
            ' A line that throws anywhere in this block is skipped, and reading goes on with the
            ' next line.
            Try
                '行の読み込み
                RowData = MyReader.ReadLine

                '単語の切り出し
                wordS = RowData.Split(",")
                '単語の数をカウント
                WordMaxNum = UBound(wordS) + 1
                '単語しかない場合の処理
                If WordMaxNum = 1 Then
                    ' ReadLine returns the raw line, so the split above is on plain commas,
                    ' including commas inside quotes; a single-field line is decrypted and ended
                    ' with a newline.
                    For loop1 = 0 To WordMaxNum - 1
                        WriteSel = WriteSel & CommonHenkan.DecryptString(wordS(loop1))
                    Next
                    WriteSel = WriteSel & vbNewLine
                Else
                    '1行をカンマ区切り読み込み
                    For loop2 = 0 To WordMaxNum - 1
                        ' Fields are rejoined with commas, and the row ends with a newline; for
                        ' example, the line a,b becomes DecryptString(a), a comma,
                        ' DecryptString(b) and a line break.
                        WriteSel = WriteSel & CommonHenkan.DecryptString(wordS(loop2))
                        If (loop2 = WordMaxNum - 1) Then
                            WriteSel = WriteSel & vbNewLine
                        Else
                            WriteSel = WriteSel & ","
                        End If
                    Next
                End If

            Catch

            End Try

        End While

        'CSVファイルのクローズ
        MyReader.Close()
        MyReader.Dispose()

        'テンポラリ書き込み
        csvWrite(WriteSel, FoldarPass)


    End Sub

    '2.テンポラリの書き込み
    Public Shared Sub csvWrite(ByRef WriteRow As String _
                               , ByRef FoldarPass As String)

        ' FoldarPass is joined directly to the file name, so it needs a trailing path separator: a
        ' folder value of work\ gives work\TEMP.csv.
        Dim TempFilePass As String = FoldarPass & "TEMP.csv"
        Common.TempFilePass = TempFilePass

        ' Write failures are passed on to the caller, so it does not go on with a missing or
        ' stale file.
        Try
            'テンポラリファイルの削除
            If FileIO.FileSystem.FileExists(TempFilePass) Then
                My.Computer.FileSystem.DeleteFile(TempFilePass)
            End If

            'テンポラリファイル作成
            My.Computer.FileSystem.WriteAllText(TempFilePass, "", False, System.Text.Encoding.GetEncoding("Shift_JIS"))

            'テンポラリファイルに書き込み
            My.Computer.FileSystem.WriteAllText(TempFilePass, WriteRow, False, System.Text.Encoding.GetEncoding("Shift_JIS"))
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Public Shared Sub TempDelete()

        ' Deletes the path that csvWrite last stored in Common.TempFilePass; when that file no
        ' longer exists, nothing happens.
        If My.Computer.FileSystem.FileExists(Common.TempFilePass) Then
            My.Computer.FileSystem.DeleteFile(Common.TempFilePass)
        End If

    End Sub

End Class
