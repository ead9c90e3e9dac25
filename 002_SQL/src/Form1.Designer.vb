<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.社員データ2006DataSet = New SQLアクセス.社員データ2006DataSet
        Me.社員データ一覧BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.社員データ一覧TableAdapter = New SQLアクセス.社員データ2006DataSetTableAdapters.社員データ一覧TableAdapter
        Me.氏名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.出身地DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.生年月日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.未婚既婚DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.支店名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.部名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.課名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.役職名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.社員データ2006DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.社員データ一覧BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.氏名DataGridViewTextBoxColumn, Me.出身地DataGridViewTextBoxColumn, Me.生年月日DataGridViewTextBoxColumn, Me.未婚既婚DataGridViewTextBoxColumn, Me.支店名DataGridViewTextBoxColumn, Me.部名DataGridViewTextBoxColumn, Me.課名DataGridViewTextBoxColumn, Me.役職名DataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.社員データ一覧BindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(467, 248)
        Me.DataGridView1.TabIndex = 0
        '
        '社員データ2006DataSet
        '
        Me.社員データ2006DataSet.DataSetName = "社員データ2006DataSet"
        Me.社員データ2006DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '社員データ一覧BindingSource
        '
        Me.社員データ一覧BindingSource.DataMember = "社員データ一覧"
        Me.社員データ一覧BindingSource.DataSource = Me.社員データ2006DataSet
        '
        '社員データ一覧TableAdapter
        '
        Me.社員データ一覧TableAdapter.ClearBeforeFill = True
        '
        '氏名DataGridViewTextBoxColumn
        '
        Me.氏名DataGridViewTextBoxColumn.DataPropertyName = "氏名"
        Me.氏名DataGridViewTextBoxColumn.HeaderText = "氏名"
        Me.氏名DataGridViewTextBoxColumn.Name = "氏名DataGridViewTextBoxColumn"
        '
        '出身地DataGridViewTextBoxColumn
        '
        Me.出身地DataGridViewTextBoxColumn.DataPropertyName = "出身地"
        Me.出身地DataGridViewTextBoxColumn.HeaderText = "出身地"
        Me.出身地DataGridViewTextBoxColumn.Name = "出身地DataGridViewTextBoxColumn"
        '
        '生年月日DataGridViewTextBoxColumn
        '
        Me.生年月日DataGridViewTextBoxColumn.DataPropertyName = "生年月日"
        Me.生年月日DataGridViewTextBoxColumn.HeaderText = "生年月日"
        Me.生年月日DataGridViewTextBoxColumn.Name = "生年月日DataGridViewTextBoxColumn"
        '
        '未婚既婚DataGridViewTextBoxColumn
        '
        Me.未婚既婚DataGridViewTextBoxColumn.DataPropertyName = "未婚・既婚"
        Me.未婚既婚DataGridViewTextBoxColumn.HeaderText = "未婚・既婚"
        Me.未婚既婚DataGridViewTextBoxColumn.Name = "未婚既婚DataGridViewTextBoxColumn"
        '
        '支店名DataGridViewTextBoxColumn
        '
        Me.支店名DataGridViewTextBoxColumn.DataPropertyName = "支店名"
        Me.支店名DataGridViewTextBoxColumn.HeaderText = "支店名"
        Me.支店名DataGridViewTextBoxColumn.Name = "支店名DataGridViewTextBoxColumn"
        '
        '部名DataGridViewTextBoxColumn
        '
        Me.部名DataGridViewTextBoxColumn.DataPropertyName = "部名"
        Me.部名DataGridViewTextBoxColumn.HeaderText = "部名"
        Me.部名DataGridViewTextBoxColumn.Name = "部名DataGridViewTextBoxColumn"
        '
        '課名DataGridViewTextBoxColumn
        '
        Me.課名DataGridViewTextBoxColumn.DataPropertyName = "課名"
        Me.課名DataGridViewTextBoxColumn.HeaderText = "課名"
        Me.課名DataGridViewTextBoxColumn.Name = "課名DataGridViewTextBoxColumn"
        '
        '役職名DataGridViewTextBoxColumn
        '
        Me.役職名DataGridViewTextBoxColumn.DataPropertyName = "役職名"
        Me.役職名DataGridViewTextBoxColumn.HeaderText = "役職名"
        Me.役職名DataGridViewTextBoxColumn.Name = "役職名DataGridViewTextBoxColumn"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(504, 293)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.社員データ2006DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.社員データ一覧BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents 社員データ2006DataSet As SQLアクセス.社員データ2006DataSet
    Friend WithEvents 社員データ一覧BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 社員データ一覧TableAdapter As SQLアクセス.社員データ2006DataSetTableAdapters.社員データ一覧TableAdapter
    Friend WithEvents 氏名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 出身地DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 生年月日DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 未婚既婚DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 支店名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 部名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 課名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 役職名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
