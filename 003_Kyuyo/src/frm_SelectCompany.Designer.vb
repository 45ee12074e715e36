<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_SelectCompany
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_SelectCompany))
        Me.dgv_Company = New System.Windows.Forms.DataGridView()
        Me.dgv_C_CompanyCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_C_Company = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_C_Abbrev = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmd_OK = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmd_Close = New System.Windows.Forms.Button()
        CType(Me.dgv_Company, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgv_Company
        '
        Me.dgv_Company.AllowUserToAddRows = False
        Me.dgv_Company.AllowUserToDeleteRows = False
        Me.dgv_Company.AllowUserToResizeColumns = False
        Me.dgv_Company.AllowUserToResizeRows = False
        Me.dgv_Company.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgv_Company.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_Company.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgv_C_CompanyCode, Me.dgv_C_Company, Me.dgv_C_Abbrev})
        Me.dgv_Company.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        Me.dgv_Company.Location = New System.Drawing.Point(12, 12)
        Me.dgv_Company.MultiSelect = False
        Me.dgv_Company.Name = "dgv_Company"
        Me.dgv_Company.ReadOnly = True
        Me.dgv_Company.RowHeadersVisible = False
        Me.dgv_Company.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgv_Company.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_Company.RowTemplate.Height = 21
        Me.dgv_Company.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Company.Size = New System.Drawing.Size(359, 300)
        Me.dgv_Company.TabIndex = 0
        Me.dgv_Company.TabStop = False
        '
        'dgv_C_CompanyCode
        '
        Me.dgv_C_CompanyCode.Frozen = True
        Me.dgv_C_CompanyCode.HeaderText = "会社コード"
        Me.dgv_C_CompanyCode.Name = "dgv_C_CompanyCode"
        Me.dgv_C_CompanyCode.ReadOnly = True
        Me.dgv_C_CompanyCode.Width = 120
        '
        'dgv_C_Company
        '
        Me.dgv_C_Company.Frozen = True
        Me.dgv_C_Company.HeaderText = "会社名"
        Me.dgv_C_Company.Name = "dgv_C_Company"
        Me.dgv_C_Company.ReadOnly = True
        Me.dgv_C_Company.Width = 355
        '
        'dgv_C_Abbrev
        '
        Me.dgv_C_Abbrev.Frozen = True
        Me.dgv_C_Abbrev.HeaderText = "略称"
        Me.dgv_C_Abbrev.Name = "dgv_C_Abbrev"
        Me.dgv_C_Abbrev.ReadOnly = True
        Me.dgv_C_Abbrev.Visible = False
        '
        'cmd_OK
        '
        Me.cmd_OK.Location = New System.Drawing.Point(186, 329)
        Me.cmd_OK.Name = "cmd_OK"
        Me.cmd_OK.Size = New System.Drawing.Size(87, 29)
        Me.cmd_OK.TabIndex = 1
        Me.cmd_OK.Text = "選択"
        Me.cmd_OK.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'cmd_Close
        '
        Me.cmd_Close.Location = New System.Drawing.Point(284, 329)
        Me.cmd_Close.Name = "cmd_Close"
        Me.cmd_Close.Size = New System.Drawing.Size(87, 29)
        Me.cmd_Close.TabIndex = 6
        Me.cmd_Close.Text = "閉じる"
        Me.cmd_Close.UseVisualStyleBackColor = True
        '
        'frm_SelectCompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(383, 370)
        Me.Controls.Add(Me.dgv_Company)
        Me.Controls.Add(Me.cmd_Close)
        Me.Controls.Add(Me.cmd_OK)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_SelectCompany"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "事業所選択画面"
        CType(Me.dgv_Company, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgv_Company As System.Windows.Forms.DataGridView
    Friend WithEvents cmd_OK As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmd_Close As System.Windows.Forms.Button
    Friend WithEvents dgv_C_CompanyCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_C_Company As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_C_Abbrev As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
