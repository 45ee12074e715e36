' Looks up a bracket value from a CSV table for either health insurance or pension, given a
' monthly pay amount as text. The constructor reads the data directory and two file names from
' configuration and loads both tables once. Every later lookup uses those in-memory tables.
' fncGetHousyu parses the text and picks a table by kind, then fncSearchHousyu scans that table
' for the bracket that contains the amount.
Option Explicit On
Option Strict On

Imports System.IO

Public Class Housyu_Calc

#Region "列挙型"
    ''' <summary>
    ''' CSVファイルの構成：保健
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum CSV_HOUSYU As Integer
        ''' <summary>
        ''' Column positions in each CSV row, in file order: NO 0, VALUE 1, MORE 2, LESS 3. Rows are
        ''' read by these positions, so the files must keep this order.
        ''' </summary>
        NO
        VALUE
        MORE
        LESS
    End Enum

    Public Enum HOUSYU_KIND As Integer
        KENPO           '健保
        KOUSEI          '厚生
    End Enum
#End Region

    Private DIRECTORY As String
    Private FILE_CSV_KOUSEI As String
    Private FILE_CSV_KENPO As String

    Private m_dtKousei As New DataTable
    Private m_dtKenpo As New DataTable

    Public Sub New()

        DIRECTORY = xmlEdit.ReadConfig("Data_Path")
        FILE_CSV_KENPO = xmlEdit.ReadConfig("Kenpo_FileName")
        FILE_CSV_KOUSEI = xmlEdit.ReadConfig("Nenkin_FileName")

        subReadCSVData()

    End Sub
    ''' <summary>
    ''' 文字列から該当する金額を返す関数
    ''' </summary>
    ''' <param name="kind">保険の種類</param>
    ''' <param name="p_strHousyu">報酬月額(文字型)</param>
    ''' <returns>該当する金額</returns>
    ''' <remarks></remarks>
    Public Function fncGetHousyu(ByVal kind As HOUSYU_KIND, ByVal p_strHousyu As String) As Decimal

        Dim decResult As Decimal = 0D   '戻り値
        Dim decHousyu As Decimal = 0D   '報酬月額(数値型)

        ' Text that does not parse is not rejected; it is searched as an amount of 0.
        If Decimal.TryParse(p_strHousyu, decHousyu) = False Then
            decHousyu = 0D
        End If

        Select Case kind
            Case HOUSYU_KIND.KENPO
                decResult = fncSearchHousyu(m_dtKenpo, decHousyu)

            Case HOUSYU_KIND.KOUSEI
                decResult = fncSearchHousyu(m_dtKousei, decHousyu)

        End Select

        Return decResult

    End Function

    ''' <summary>
    ''' 報酬月額を探す関数
    ''' </summary>
    ''' <param name="p_dtTable">検索したいCSVファイル</param>
    ''' <param name="p_decHousyu">検索したい報酬月額</param>
    ''' <returns>見つかった報酬月額・見つからないなら0</returns>
    ''' <remarks></remarks>
    Private Function fncSearchHousyu(ByRef p_dtTable As DataTable, ByVal p_decHousyu As Decimal) As Decimal
        Dim I As Integer
        Dim decMore As Decimal      '以上
        Dim decLess As Decimal      '未満

        Try

            ' Rows are checked in file order and the first match wins. A LESS of 9999999 means the
            ' bracket has no upper bound. For example, a row with MORE 63000, LESS 73000 and VALUE
            ' 68000 returns 68000 for 70000, while 73000 falls through to a later row.
            For I = 0 To p_dtTable.Rows.Count - 1

                decMore = Decimal.Parse(p_dtTable.Rows(I)(CSV_HOUSYU.MORE).ToString)
                decLess = Decimal.Parse(p_dtTable.Rows(I)(CSV_HOUSYU.LESS).ToString)

                '報酬月額の条件確認
                If ((decLess = 9999999D) And (decMore <= p_decHousyu)) _
                Or _
                ((decMore <= p_decHousyu) And (p_decHousyu < decLess)) Then

                    Return Decimal.Parse(p_dtTable.Rows(I)(CSV_HOUSYU.VALUE).ToString)

                End If
            Next

        Catch ex As Exception
            Return 0D
        End Try

        '見つからないなら0を返す
        Return 0D
    End Function

    ''' <summary>
    ''' Data配下のCSVファイルを読み込む関数
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subReadCSVData()

        m_dtKousei.Clear()
        m_dtKenpo.Clear()

        ' The returned tables replace both fields, and a read failure is rethrown, so construction
        ' fails rather than leaving a table empty.
        Using read As New csvReader(DIRECTORY)

            read.TextHeader = False
            read.Open()

            Try
                m_dtKousei = read.ExecuteReader("SELECT * FROM " & FILE_CSV_KOUSEI)
                m_dtKenpo = read.ExecuteReader("SELECT * FROM " & FILE_CSV_KENPO)

            Catch ex As Exception

                Throw ex

            End Try

        End Using

    End Sub


End Class
