Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' 帳票のプレビュー画面
''' </summary>
''' <remarks></remarks>
Public Class frm_Preview

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 帳票にデータを設定し、呼び出し元の上にモーダルで表示する
    ''' </summary>
    ''' <param name="owner">呼び出し元の画面</param>
    ''' <param name="report">表示する帳票</param>
    ''' <param name="data">帳票のデータ</param>
    ''' <remarks></remarks>
    Public Sub PREVIEW(ByVal owner As Form, ByVal report As ReportDocument, ByVal data As DataTable)
        ' The data is bound before the report reaches the viewer, so the viewer shows these rows
        ' from its first render.
        report.SetDataSource(data)
        CrystalReportViewer1.ReportSource = report
        ' ShowDialog blocks here until the preview is closed, and owner keeps the preview above
        ' the calling form.
        ShowDialog(owner)
    End Sub

    ''' <summary>
    ''' 帳票にデータセットを設定し、呼び出し元の上にモーダルで表示する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub PREVIEW(ByVal owner As Form, ByVal report As ReportDocument, ByVal data As DataSet)
        ' The steps and their order are the same as in the DataTable overload; only the data
        ' source type differs.
        report.SetDataSource(data)
        CrystalReportViewer1.ReportSource = report
        ShowDialog(owner)
    End Sub

End Class
