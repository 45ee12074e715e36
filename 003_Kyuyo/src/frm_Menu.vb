Imports Library.Common

''' <summary>
''' メインメニュー。ボタンごとに業務画面を開く。
''' </summary>
Public Class frm_Menu

    '会社
    Private Sub cmd_Company_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Company.Click
        ' Each button opens its form modally with ShowDialog on the form's default instance, so
        ' the menu stays blocked until that form closes.
        frm_Company.ShowDialog()
    End Sub

    '従業員
    Private Sub cmd_Employee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Employee.Click
        ' calledForm is set before ShowDialog, so the employee form already holds the menu as its
        ' caller when it opens.
        frm_Employee.calledForm = frm_Employee.CALLED_FORM.FRM_MENU
        frm_Employee.ShowDialog()
    End Sub

    '賞与
    Private Sub cmd_Syouyo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Syouyo.Click
        frm_Syouyo.ShowDialog()
    End Sub

    '年末調整
    Private Sub cmd_Nencho_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Nencho.Click
        frm_Nencho.ShowDialog()
    End Sub

    '源泉徴収票入力
    Private Sub cmd_GensenChosyuHyo_Input_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_GensenChosyuHyo_Input.Click
        ' Opens the withholding slip input form. Its save builds a new table from all of the
        ' year's rows and writes the whole yearly file again.
        frm_GensenChosyuHyo_Input.ShowDialog()
    End Sub

    '源泉徴収簿
    Private Sub cmd_GensenChosyuBo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_GensenChosyuBo.Click
        frm_GensenChosyuBo.ShowDialog()
    End Sub

    '源泉徴収票(簡易)
    Private Sub cmd_GensenChosyuHyo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_GensenChosyuHyo.Click
        frm_GensenChosyuHyo.ShowDialog()
    End Sub

    '源泉徴収票
    Private Sub cmd_GensenChosyuHyo_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_GensenChosyuHyo_2.Click
        frm_GensenChosyuHyo_2.ShowDialog()
    End Sub

    '金種表(給与)
    Private Sub cmd_Kinsyu_Kyuyo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Kinsyu_Kyuyo.Click
        ' The salary and bonus money-table buttons open the same form and differ only in
        ' MeisaiMode. Each click sets the mode before showing, so the mode from an earlier click
        ' is never carried over.
        frm_Kinsyu.MeisaiMode = CSV_KIND.KYUYO
        frm_Kinsyu.ShowDialog()
    End Sub

    '金種表(賞与)
    Private Sub cmd_Kinsyu_Syouyo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Kinsyu_Syouyo.Click
        ' The bonus kind is set here, and the salary button sets the salary kind.
        frm_Kinsyu.MeisaiMode = CSV_KIND.SYOUYO
        frm_Kinsyu.ShowDialog()
    End Sub

    '所得税徴収高計算
    Private Sub cmd_SyotokuzeiKeisansyo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_SyotokuzeiKeisansyo.Click
        frm_SyotokuzeiKeisansyo.ShowDialog()
    End Sub

    '賃金集計
    Private Sub cmd_TinginSyuukei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_TinginSyuukei.Click
        frm_TinginSyuukei.ShowDialog()
    End Sub

    '算定基礎届
    Private Sub cmd_santeiKiso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_santeiKiso.Click
        frm_santeiKiso.ShowDialog()
    End Sub

    ' The password form routes by calledPass. A new instance is shown, because after company
    ' selection the default instance of frm_Passward is still open under this menu.
    '達人連携
    Private Sub cmd_Tatsujin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Tatsujin.Click
        calledPass = PASS_CALLED.TATSUJIN
        Dim frm As New frm_Passward
        frm.ShowDialog()
    End Sub

    '弥生連携
    Private Sub cmd_Yayoi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Yayoi.Click
        ' The three password buttons share one pattern. Only the calledPass value differs, and it
        ' is assigned before the form is created and shown.
        calledPass = PASS_CALLED.YAYOI
        Dim frm As New frm_Passward
        frm.ShowDialog()
    End Sub

    'バックアップ
    Private Sub cmd_Backup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Backup.Click
        ' The backup route uses the same pattern: set calledPass first, then show a new password
        ' form modally.
        calledPass = PASS_CALLED.BACKUP
        Dim frm As New frm_Passward
        frm.ShowDialog()
    End Sub

    '終了
    Private Sub cmd_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_End.Click
        ' Closing the menu ends only this form. Each business form was opened modally, so none can
        ' still be open when this button is clicked.
        Me.Close()
    End Sub

End Class
