<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form はコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlDataAdapter1 = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection
        Me.DataSet11 = New SQLアクセス2.DataSet1
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Button1 = New System.Windows.Forms.Button
        Me.氏名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.役職名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.出身地DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.支店名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.部名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.課名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.メールアドレスDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = resources.GetString("SqlSelectCommand1.CommandText")
        Me.SqlSelectCommand1.Connection = Me.SqlConnection1
        '
        'SqlDataAdapter1
        '
        Me.SqlDataAdapter1.SelectCommand = Me.SqlSelectCommand1
        Me.SqlDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "役職・資格", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("氏名", "氏名"), New System.Data.Common.DataColumnMapping("役職名", "役職名"), New System.Data.Common.DataColumnMapping("出身地", "出身地"), New System.Data.Common.DataColumnMapping("支店名", "支店名"), New System.Data.Common.DataColumnMapping("部名", "部名"), New System.Data.Common.DataColumnMapping("課名", "課名"), New System.Data.Common.DataColumnMapping("メールアドレス", "メールアドレス")})})
        '
        'SqlConnection1
        '
        Me.SqlConnection1.ConnectionString = Global.SQLアクセス2.My.MySettings.Default.社員データ2006ConnectionString
        Me.SqlConnection1.FireInfoMessageEventOnUserErrors = False
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.氏名DataGridViewTextBoxColumn, Me.役職名DataGridViewTextBoxColumn, Me.出身地DataGridViewTextBoxColumn, Me.支店名DataGridViewTextBoxColumn, Me.部名DataGridViewTextBoxColumn, Me.課名DataGridViewTextBoxColumn, Me.メールアドレスDataGridViewTextBoxColumn})
        Me.DataGridView1.DataMember = "役職・資格"
        Me.DataGridView1.DataSource = Me.DataSet11
        Me.DataGridView1.Location = New System.Drawing.Point(14, 18)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(398, 227)
        Me.DataGridView1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(238, 263)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(108, 31)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "クエリの実行"
        Me.Button1.UseVisualStyleBackColor = True
        '
        '氏名DataGridViewTextBoxColumn
        '
        Me.氏名DataGridViewTextBoxColumn.DataPropertyName = "氏名"
        Me.氏名DataGridViewTextBoxColumn.HeaderText = "氏名"
        Me.氏名DataGridViewTextBoxColumn.Name = "氏名DataGridViewTextBoxColumn"
        '
        '役職名DataGridViewTextBoxColumn
        '
        Me.役職名DataGridViewTextBoxColumn.DataPropertyName = "役職名"
        Me.役職名DataGridViewTextBoxColumn.HeaderText = "役職名"
        Me.役職名DataGridViewTextBoxColumn.Name = "役職名DataGridViewTextBoxColumn"
        '
        '出身地DataGridViewTextBoxColumn
        '
        Me.出身地DataGridViewTextBoxColumn.DataPropertyName = "出身地"
        Me.出身地DataGridViewTextBoxColumn.HeaderText = "出身地"
        Me.出身地DataGridViewTextBoxColumn.Name = "出身地DataGridViewTextBoxColumn"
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
        'メールアドレスDataGridViewTextBoxColumn
        '
        Me.メールアドレスDataGridViewTextBoxColumn.DataPropertyName = "メールアドレス"
        Me.メールアドレスDataGridViewTextBoxColumn.HeaderText = "メールアドレス"
        Me.メールアドレスDataGridViewTextBoxColumn.Name = "メールアドレスDataGridViewTextBoxColumn"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 317)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDataAdapter1 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents DataSet11 As SQLアクセス2.DataSet1
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents 氏名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 役職名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 出身地DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 支店名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 部名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 課名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents メールアドレスDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
