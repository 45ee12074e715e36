' Edits three decimal amounts that a caller passes in and reads back through Payment, Hoken and
' Zeigaku. On load, ShowData writes the stored values into the three text boxes in display form,
' and Enter walks focus from txt_payment through the boxes to a button. Entering a box strips
' commas for editing; leaving it compares the text with the stored value to set Changed and then
' formats it again. Only Fix copies the boxes back into the fields, and only after every box
' passes the digit check; Close leaves the fields as they were.
Imports Library.CommonLibrary
Friend Class frm_Zensyoku

#Region "定数定義"
    ''' <summary>
    ''' Maximum digit count passed to fncIsValidDigit for each of the three boxes.
    ''' </summary>
    Private Const DIGIT_MAX As Byte = 8    '入力可能桁数
#End Region

#Region "構築/破棄"
    Public Sub New()

        InitializeComponent()
        AddEventHandler()

    End Sub

    Private Sub AddEventHandler()

        AddHandler Me.Load, AddressOf eveLoad                                       'フォームロード
        AddHandler Me.FormClosing, AddressOf eveClosing                             'フォームクローズ
        AddEventHandler_Cmd()                                                       'コマンドボタン系
        AddEventHandler_KeyDown()                                                   'キーダウン
        AddEventHandler_GotFocus()                                                  'フォーカス取得
        AddEventHandler_LostFocus()                                                 'フォーカス喪失

    End Sub

    Private Sub AddEventHandler_Cmd()

        ' Both buttons share one handler, which closes the form in either case, but for Fix only
        ' when FixedInput succeeds.
        AddHandler cmd_Fix.Click, AddressOf eveSK_Down            'クリック
        AddHandler cmd_Close.Click, AddressOf eveSK_Down            'クリック

    End Sub

    Private Sub AddEventHandler_KeyDown()

        AddHandler txt_payment.KeyDown, AddressOf eveHK_Down    'キーダウン
        AddHandler txt_hoken.KeyDown, AddressOf eveHK_Down      'キーダウン
        AddHandler txt_zeigaku.KeyDown, AddressOf eveHK_Down    'キーダウン

    End Sub

    Private Sub AddEventHandler_GotFocus()

        AddHandler txt_payment.Enter, AddressOf eveTXT_GotFocus
        AddHandler txt_hoken.Enter, AddressOf eveTXT_GotFocus
        AddHandler txt_zeigaku.Enter, AddressOf eveTXT_GotFocus


    End Sub

    Private Sub AddEventHandler_LostFocus()

        AddHandler txt_payment.Validated, AddressOf eveTXT_LostFocus
        AddHandler txt_hoken.Validated, AddressOf eveTXT_LostFocus
        AddHandler txt_zeigaku.Validated, AddressOf eveTXT_LostFocus

    End Sub

#End Region

#Region "イベントプロシージャ"
    '==============================
    ' フォームロード
    '------------------------------
    Private Sub eveLoad(ByVal sender As Object, ByVal e As System.EventArgs)

        ' ShowData also resets Changed to False, so the form starts with no pending changes.
        Call ShowData()
        Me.ActiveControl = txt_payment


    End Sub

    '==============================
    ' フォームクローズ
    '------------------------------
    Private Sub eveClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)

    End Sub

    '==============================
    ' コマンドボタン
    '------------------------------
    Private Sub eveSK_Down(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' sender is Object, so sender.Name is resolved by late binding, and the cases compare
        ' control names rather than references.
        Select Case sender.Name

            Case cmd_Fix.Name  '//確定ボタン
                ' A failed FixedInput has already shown a message and moved focus to the bad box,
                ' so the form stays open.
                If Not FixedInput() Then Exit Sub

        End Select

        ' Reached for Close and for a successful Fix alike, so Close discards edits without
        ' touching the stored fields.
        Me.Close()

    End Sub

    '==============================
    ' テキストボックス上でキー押下
    '------------------------------
    Private Sub eveHK_Down(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyCode

            Case Keys.Enter

                Select Case sender.Name

                    Case txt_payment.Name

                        txt_hoken.Focus()

                    Case txt_hoken.Name

                        txt_zeigaku.Focus()

                    Case txt_zeigaku.Name

                        ' The last box goes to Fix when it is usable, otherwise to Close, so Enter
                        ' never lands on a disabled button.
                        If cmd_Fix.Enabled Then
                            cmd_Fix.Focus()
                        Else
                            cmd_Close.Focus()
                        End If

                End Select

                e.SuppressKeyPress = True    'ビープを鳴らさないようにする

            Case Keys.Escape

                ' Escape is swallowed here and does not close the form.
                e.SuppressKeyPress = True

        End Select

    End Sub

    '==============================
    ' テキストボックスフォーカス取得
    '------------------------------
    Private Sub eveTXT_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Commas are removed on entry so the user edits bare digits, and the Validated handler
        ' puts them back.
        sender.Text = KillComma(sender.Text)
    End Sub

    '==============================
    ' テキストボックスフォーカス喪失
    '------------------------------
    Private Sub eveTXT_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        'テキストボックスの値がビジネスロジック由来のものから
        'ユーザーインターフェース由来のものに変わったかを検査する
        Dim stTemp As String = String.Empty

        ' Picks the stored field that matches the box losing focus; for any other sender stTemp
        ' stays empty.
        Select Case sender.Name

            Case txt_payment.Name
                stTemp = m_payment.ToString
            Case txt_hoken.Name
                stTemp = m_hoken.ToString
            Case txt_zeigaku.Name
                stTemp = m_zeigaku.ToString
        End Select


        ' The box holds comma-free text here, so it is compared with the stored value passed
        ' through ToZeroSuppress without AddComma, and any difference marks the form as changed.
        If sender.Text <> ToZeroSuppress(stTemp) Then Me.Changed = True

        '値の書式設定
        sender.Text = ToZeroSuppress(AddComma(sender.Text))
    End Sub

#End Region

#Region "メソッド"
    '==============================
    ' データ表示
    '------------------------------
    Private Sub ShowData()

        ' Uses AddComma and then ToZeroSuppress, the same order as the Validated handler, so
        ' loaded and edited values look alike.
        txt_payment.Text = ToZeroSuppress(AddComma(m_payment.ToString))
        txt_hoken.Text = ToZeroSuppress(AddComma(m_hoken.ToString))
        txt_zeigaku.Text = ToZeroSuppress(AddComma(m_zeigaku.ToString))
        Me.Changed = False

    End Sub

    '==============================
    ' 入力チェック
    '------------------------------
    Private Function IsError(ByRef ctrl As TextBox) As Boolean

        ' An empty message means the text passed the check against DIGIT_MAX, and any other text
        ' is shown as the error.
        Dim strErrMsg As String = fncIsValidDigit(ctrl.Text, DIGIT_MAX, True)

        Try
            If Not String.IsNullOrEmpty(strErrMsg) Then

                ' Focus and selection return to the failing box so the whole value can be retyped
                ' at once.
                Call Library.Message.showMessage(strErrMsg, Me.Text)
                ctrl.Focus()
                ctrl.SelectAll()

                Return True

            End If

        Catch
            ' Any exception while reporting counts as an error, so FixedInput stores nothing it
            ' could not confirm.
            Return True
        End Try

        Return False

    End Function

    '==============================
    ' 入力値確定
    '------------------------------
    Private Function FixedInput() As Boolean

        ' Checks run in tab order, and the first failure keeps focus, so only one message
        ' appears. Nothing is stored unless all three pass; the dialog then stays open.
        If IsError(txt_payment) Then Return False
        If IsError(txt_hoken) Then Return False
        If IsError(txt_zeigaku) Then Return False

        ' Conversion runs only after all three checks pass, so the fields are updated together or
        ' not at all.
        m_payment = ToDecimal(ToZeroSuppress(txt_payment.Text))
        m_hoken = ToDecimal(ToZeroSuppress(txt_hoken.Text))
        m_zeigaku = ToDecimal(ToZeroSuppress(txt_zeigaku.Text))


        Me.Changed = False
        Return True

    End Function

#End Region

#Region "プロパティ"
    '==============================
    ' 前職分支払い
    '------------------------------
    Friend Property Payment() As Decimal
        Get
            Return m_payment
        End Get
        Set(value As Decimal)
            Try
                m_payment = value
            Catch
                m_payment = 0
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Whatever is here when the form loads is what ShowData displays, and after closing it holds
    ''' the Fix result or, after Close, the caller's value.
    ''' </summary>
    Private m_payment As Decimal = 0

    '==============================
    ' 前職分社会保険料
    '------------------------------
    Friend Property Hoken() As Decimal
        Get
            Return m_hoken
        End Get
        Set(value As Decimal)
            Try
                m_hoken = value
            Catch
                m_hoken = 0
            End Try
        End Set
    End Property
    Private m_hoken As Decimal = 0

    '==============================
    ' 前職分徴収税額
    '------------------------------
    Friend Property Zeigaku() As Decimal
        Get
            Return m_zeigaku
        End Get
        Set(value As Decimal)
            Try
                m_zeigaku = value
            Catch
                m_zeigaku = 0
            End Try
        End Set
    End Property
    Private m_zeigaku As Decimal = 0

    '==============================
    ' 変更有無
    '------------------------------
    Private Property Changed() As Boolean
        Get
            Return Me.m_changed
        End Get
        Set(value As Boolean)
            Me.m_changed = value
        End Set
    End Property
    ''' <summary>
    ''' Set by ShowData, FixedInput and the Validated handler.
    ''' </summary>
    Private m_changed As Boolean
#End Region
End Class
