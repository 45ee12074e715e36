' Reads a year's monthly salary and bonus CSV files into running totals, and rewrites the year's
' gensen CSV after adding, changing or removing one employee's record. OnReadMeisaiData zeroes the
' totals, then passes each monthly file that exists through TEMP.csv and feeds the queried rows to
' SummingCurrency. WriteGensenCSV rebuilds the whole year's table from m_dtGensen, replacing or
' dropping the rows whose employee code equals txt_empCode according to m_dmlMode. IsValidData
' then decides whether the table is written encrypted or the file is deleted. m_strDataDirectory
' and txt_Year.Text together fix which files every path touches.
Imports Library
Imports Library.ComboValue
Imports Library.Common
Imports Library.Message
Imports Library.SystemException
Imports Report.ReportCommon

Partial Public Class frm_GensenChosyuHyo_Input
    Inherits System.Windows.Forms.Form

#Region "Constants"
    ''' <summary>
    ''' Zero-based column positions for company CSV rows.
    ''' </summary>
    Private Enum CSV_COMPANY
        NAME = 0
        ADDRESS1 = 1
        ADDRESS2 = 2
        TEL = 3
        YEAR = 4
    End Enum

    ''' <summary>
    ''' Zero-based column positions for employee CSV rows.
    ''' </summary>
    Private Enum CSV_EMPLOYEE
        CODE = 0
        NAME = 1
        FURIGANA = 2
        ADDRESS1 = 3
        ADDRESS2 = 4
        BIRTHDAY = 5
        TAISYOKU_DATE = 6
    End Enum


    ''' <summary>
    ''' Zero-based column positions for detail rows read from the monthly files.
    ''' </summary>
    Private Enum CSV_MEISAI
        CODE = 0
        TOTAL_PAYMENT = 1
        TUKIN = 2
        SYOTOKU = 3
        KENKO = 4
        KOUSEI = 5
        KOYOU = 6
    End Enum


    ''' <summary>
    ''' Ordinals run from 0 to 46 and match, one to one, the 47 quoted headers written in
    ''' WriteGensenCSV: EMP_CODE = 1 is 社員コード and ZEN_ZEIGAKU = 46 is 前勤務徴収税額. MAX_ELEMENT repeats
    ''' 46, the last index, not the count, so adding a column means changing it and the header
    ''' string together.
    ''' </summary>
    Private Enum CSV_GENSEN
        COM_CODE = 0
        EMP_CODE = 1
        YEAR = 2
        TOTAL_KOUJYO = 3
        NEN_ZEIGAKU = 4
        VALID = 5
        NONE = 6
        JYU_VALID = 7
        JYU_NONE = 8
        OLDMAN = 9
        HAIGU_KOUJYO = 10
        FUYOU_SP = 11
        FUYOU_JYU = 12
        FUYOU_OLD_IN = 13
        FUYOU_OLD = 14
        FUYOU_OLD_JYU = 15
        FUYOU_OTHER = 16
        FUYOU_OTHER_JYU = 17
        SYOGAI_SP_IN = 18
        SYOGAI_SP = 19
        SYOGAI_OTHER = 20
        SYAKAI = 21
        SEIMEI = 22
        QUAKE = 23
        JYUTAKU_KOUJYO = 24
        JYUTAKU_KANOU = 25
        KOKUMIN_NENKIN = 26
        MEMO1 = 27
        MEMO2 = 28
        MEMO3 = 29
        HAIGU_SYOTOKU = 30
        KOJIN_NENKIN = 31
        SONPO = 32
        MISEINEN = 33
        OTU = 34
        THIS_SYOGAI_SP = 35
        THIS_SYOGAI_OTHER = 36
        KAFU_NORMAL = 37
        KAFU_SP = 38
        KAFU_MALE = 39
        KINRO_GAKUSEI = 40
        KIA = 41
        SAIGAISYA = 42
        GAIKOKU = 43
        ZEN_PAYMENT = 44
        ZEN_HOKEN = 45
        ZEN_ZEIGAKU = 46
        MAX_ELEMENT = 46
    End Enum

    ''' <summary>
    ''' Chooses what WriteGensenCSV does with the record whose employee code matches txt_empCode.
    ''' </summary>
    Private Enum DML_MODE
        INPUT
        DELETE
    End Enum
#End Region

#Region "Structures"
    ''' <summary>
    ''' Groups four Decimal amounts; Decimal keeps currency sums free of binary floating-point
    ''' rounding.
    ''' </summary>
    Private Structure GensenCurrency
        Friend totalPayment As Decimal
        Friend koujyoGo As Decimal
        Friend gensen As Decimal
        Friend syakai As Decimal
    End Structure
#End Region

#Region "Variables"
#Region "Class Variable"
#End Region

#Region "Controls"
#End Region

#End Region


    ''' <summary>
    ''' 明細データ読み込み時
    ''' </summary>
    ''' <param name="progress">プログレスダイアログ</param>
    ''' <history>
    ''' <para>2012/02/03 DB名称変更</para>
    ''' </history>
    Private Sub OnReadMeisaiData(ByRef progress As ProgressDialog)

        '全ての金額要素をゼロクリア
        ClearCurrency()

        ' One reader rooted at the data directory serves all 24 possible reads, and Using disposes
        ' it when the loop ends.
        Using csvDB As New csvReader(m_strDataDirectory)

            '---------------------------------------------------------------
            'データベースの接続
            '---------------------------------------------------------------
            csvDB.Open()

            Dim dtMeisai As DataTable
            Dim strKyuyoFileName As String
            Dim strSyouyoFileName As String
            ' Each month reads two files, the salary file and then the bonus file. A missing
            ' file is skipped but still advances the progress bar, so the bar moves 24 steps per
            ' year. Totals accumulate across all reads because ClearCurrency ran only once.
            For intMonth As Integer = 1 To 12

                '----------------------------------
                '明細データファイルの存在チェック
                '----------------------------------
                strKyuyoFileName = CommonLibrary.GetCSVFileName(CSV_KIND.KYUYO, txt_Year.Text, intMonth)

                ' The path is plain string concatenation, so m_strDataDirectory has to end with a
                ' separator for the file to be found.
                If My.Computer.FileSystem.FileExists(Me.m_strDataDirectory + strKyuyoFileName) Then

                    Dim strReadFile As String = Me.m_strDataDirectory + strKyuyoFileName
                    ' The query below reads the fixed name TEMP.csv, so each file first goes
                    ' through TempCreate.csvRead, and TempDelete runs before the next file reuses
                    ' that name.
                    TempCreate.csvRead(strReadFile, Me.m_strDataDirectory)

                    'データ読込
                    dtMeisai = csvDB.ExecuteReader("SELECT " & Me.SQL_MEISAI_COLUMN & " FROM TEMP.csv " & _
                                                      " ORDER BY 社員コード ASC")

                    'データをセット
                    SummingCurrency(dtMeisai)

                    TempCreate.TempDelete()
                End If

                'プログレスバーを加算
                progress.Value += 1

                '-----------------------------------
                '月次データファイルの存在チェック
                '-----------------------------------
                strSyouyoFileName = CommonLibrary.GetCSVFileName(CSV_KIND.SYOUYO, txt_Year.Text, intMonth)

                If My.Computer.FileSystem.FileExists(Me.m_strDataDirectory + strSyouyoFileName) Then

                    Dim strReadFile As String = Me.m_strDataDirectory + strSyouyoFileName
                    ' Same staging through TEMP.csv as the salary file above, and this file's rows
                    ' add into the same totals.
                    TempCreate.csvRead(strReadFile, Me.m_strDataDirectory)

                    'データ読込
                    dtMeisai = csvDB.ExecuteReader("SELECT " & Me.SQL_MEISAI_COLUMN & " FROM TEMP.csv " & _
                                                      " ORDER BY 社員コード ASC")

                    'データをセット
                    SummingCurrency(dtMeisai)

                    TempCreate.TempDelete()
                End If

                'プログレスバーを加算
                progress.Value += 1
            Next


        End Using

    End Sub


    ''' <summary>
    ''' 源泉徴収ファイル書込
    ''' </summary>
    Private Function WriteGensenCSV() As Boolean

        ' Using disposes csvDB on every exit, including the early Return for DELETE and the Return
        ' in the Catch.
        Using csvDB As New csvReader(Me.m_strDataDirectory)
            Try

                'ワークテーブルの生成
                '----------------------------------------------------------------------
                Dim dtWriteTable As New DataTable
                Me.SetWriteTable(dtWriteTable)

                Dim drWriteRow As DataRow
                Dim blnIsAddRow As Boolean = False
                ' Each existing row is carried into the work table unless it belongs to the
                ' employee being edited.
                For index As Integer = 0 To Me.m_dtGensen.Rows.Count - 1
                    '-----------------------------
                    '書換レコードの生成
                    '-----------------------------
                    drWriteRow = dtWriteTable.NewRow()

                    '追加・変更データの場合
                    If Me.m_dtGensen.Rows(index).Item(CSV_GENSEN.EMP_CODE).ToString() = _
                       Me.txt_empCode.Text Then
                        ' Only the employee code is compared, so every row with that code is
                        ' affected. INPUT overwrites each one with the form's values, and DELETE
                        ' leaves each one out.
                        Select Case Me.m_dmlMode
                            Case DML_MODE.INPUT
                                blnIsAddRow = True
                                SetGensenRow(drWriteRow)

                            Case DML_MODE.DELETE
                                blnIsAddRow = True
                                ' Continue For skips Rows.Add, so the new row is dropped and the
                                ' record is missing from the rewritten file.
                                Continue For

                        End Select

                    Else
                        'その他のデータの場合はそのまま書込を行う
                        CopyGensenRow(drWriteRow, Me.m_dtGensen.Rows(index))


                    End If

                    dtWriteTable.Rows.Add(drWriteRow)

                Next

                ' When no row matched, INPUT appends the employee as a new last record. DELETE has
                ' nothing to remove, so it shows ERR0007 and returns True without writing, and the
                ' file stays as it was.
                If blnIsAddRow = False Then
                    Select Case Me.m_dmlMode
                        Case DML_MODE.INPUT
                            drWriteRow = dtWriteTable.NewRow()
                            SetGensenRow(drWriteRow)
                            dtWriteTable.Rows.Add(drWriteRow)
                        Case DML_MODE.DELETE
                            showMessage("ERR0007", Me.Text)
                            Me.cmd_Write.Focus()

                            Return True


                    End Select


                End If


                ' The whole table replaces the file rather than being appended. If the table ended
                ' up empty, for example after deleting the only record, IsValidData deletes the
                ' file instead, and the function still returns True.
                If IsValidData(dtWriteTable) Then
                    'DBへの書込を実行
                    csvDB.EncryptWrite(CommonLibrary.GetCSVFileName(CSV_KIND.GENSEN, Me.txt_Year.Text, 0), _
                                          dtWriteTable, _
                                          "" & _
                            """事業所コード"",""社員コード"",""年度"",""所得控除合計"",""源泉徴収税"",""控除対象配偶者有"",""控除対象配偶者無"",""控除対象配偶者従有"",""控除対象配偶者従無"",""控除対象配偶者老"",""配偶者特別控除"",""扶養特定"",""扶養特定従"",""扶養老人内"",""扶養老人"",""扶養老人従"",""扶養その他"",""扶養その他従"",""障害者特別内"",""障害者特別"",""障害者その他"",""社会保険料等"",""生命保険"",""地震保険"",""住宅借入特別控除"",""住宅借入特別可能"",""国民年金保険料"",""摘要1"",""摘要2"",""摘要3"",""配偶者合計所得"",""個人年金保険料"",""旧長期損害保険料"",""未成年者"",""乙欄者"",""本人障害者特別"",""本人障害者その他"",""寡婦一般"",""寡婦特別"",""寡夫"",""勤労学生"",""死亡退職"",""災害者"",""外国人"",""前勤務支払金額"",""前勤務社会保険料"",""前勤務徴収税額""")


                End If

            Catch ex As Exception
                ' Any exception raised before EncryptWrite leaves the existing file unchanged. The
                ' caller sees False only on this path.
                showMessage("ERR0013", Me.Text)
                Me.cmd_Write.Focus()

                Return False

            End Try

        End Using


        Return True

    End Function


    ''' <summary>
    ''' Returns False only for an empty table. In that case it also deletes the year's gensen file,
    ''' so the file goes away rather than keeping records that were removed.
    ''' </summary>
    Private Function IsValidData(ByVal dtWriteTable As DataTable) As Boolean

        If dtWriteTable.Rows.Count <= 0 Then
            Dim strSyainFileName As String = Me.m_strDataDirectory + _
                CommonLibrary.GetCSVFileName(CSV_KIND.GENSEN, Me.txt_Year.Text, 0)

            ' The existence check keeps DeleteFile from throwing when the file was never created.
            If My.Computer.FileSystem.FileExists(strSyainFileName) Then
                My.Computer.FileSystem.DeleteFile(strSyainFileName)

            End If


            Return False


        End If

        Return True

    End Function

End Class
