<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Personal
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim IdPersonalLabel As System.Windows.Forms.Label
        Dim commentLabel As System.Windows.Forms.Label
        Dim idChapterLabel As System.Windows.Forms.Label
        Dim nameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Personal))
        Me.cmbtype = New System.Windows.Forms.ComboBox
        Me.TypeUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database1DataSet = New BimeVB.Database1DataSet
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.dataGridView1 = New System.Windows.Forms.DataGridView
        Me.PersonalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnsave = New System.Windows.Forms.Button
        Me.IdPersonalTextBox = New System.Windows.Forms.TextBox
        Me.TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPersonal1 = New BimeVB.dsPersonal
        Me.cmbChapter = New System.Windows.Forms.ComboBox
        Me.ChapterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.nameTextBox = New System.Windows.Forms.TextBox
        Me.PersonalTableAdapter = New BimeVB.Database1DataSetTableAdapters.PersonalTableAdapter
        Me.ChapterTableAdapter = New BimeVB.Database1DataSetTableAdapters.ChapterTableAdapter
        Me.TypeUserTableAdapter = New BimeVB.Database1DataSetTableAdapters.TypeUserTableAdapter
        Me.sdaPersonal = New System.Data.SqlClient.SqlDataAdapter
        Me.sqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.sqlConnection1 = New System.Data.SqlClient.SqlConnection
        Me.IdPersonalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdChapterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdTypeUserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        IdPersonalLabel = New System.Windows.Forms.Label
        commentLabel = New System.Windows.Forms.Label
        idChapterLabel = New System.Windows.Forms.Label
        nameLabel = New System.Windows.Forms.Label
        CType(Me.TypeUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPersonal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChapterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdPersonalLabel
        '
        IdPersonalLabel.AutoSize = True
        IdPersonalLabel.Location = New System.Drawing.Point(351, 15)
        IdPersonalLabel.Name = "IdPersonalLabel"
        IdPersonalLabel.Size = New System.Drawing.Size(74, 13)
        IdPersonalLabel.TabIndex = 37
        IdPersonalLabel.Text = "شماره پرسنلی"
        '
        'commentLabel
        '
        commentLabel.AutoSize = True
        commentLabel.Location = New System.Drawing.Point(351, 68)
        commentLabel.Name = "commentLabel"
        commentLabel.Size = New System.Drawing.Size(104, 13)
        commentLabel.TabIndex = 36
        commentLabel.Text = "کار کاربر با کامپیوتر"
        '
        'idChapterLabel
        '
        idChapterLabel.AutoSize = True
        idChapterLabel.Location = New System.Drawing.Point(351, 41)
        idChapterLabel.Name = "idChapterLabel"
        idChapterLabel.Size = New System.Drawing.Size(47, 13)
        idChapterLabel.TabIndex = 34
        idChapterLabel.Text = "نام شعبه"
        '
        'nameLabel
        '
        nameLabel.AutoSize = True
        nameLabel.Location = New System.Drawing.Point(351, 94)
        nameLabel.Name = "nameLabel"
        nameLabel.Size = New System.Drawing.Size(52, 13)
        nameLabel.TabIndex = 32
        nameLabel.Text = "نام پرسنل"
        '
        'cmbtype
        '
        Me.cmbtype.DataSource = Me.TypeUserBindingSource
        Me.cmbtype.DisplayMember = "Comment"
        Me.cmbtype.FormattingEnabled = True
        Me.cmbtype.Location = New System.Drawing.Point(145, 65)
        Me.cmbtype.Name = "cmbtype"
        Me.cmbtype.Size = New System.Drawing.Size(200, 21)
        Me.cmbtype.TabIndex = 44
        Me.cmbtype.ValueMember = "idTypeUser"
        '
        'TypeUserBindingSource
        '
        Me.TypeUserBindingSource.DataMember = "TypeUser"
        Me.TypeUserBindingSource.DataSource = Me.Database1DataSet
        '
        'Database1DataSet
        '
        Me.Database1DataSet.DataSetName = "Database1DataSet"
        Me.Database1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(21, 344)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 43
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(102, 344)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 42
        Me.btnEdit.Text = "ویرایش"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'dataGridView1
        '
        Me.dataGridView1.AllowUserToAddRows = False
        Me.dataGridView1.AutoGenerateColumns = False
        Me.dataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdPersonalDataGridViewTextBoxColumn, Me.IdChapterDataGridViewTextBoxColumn, Me.IdTypeUserDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn})
        Me.dataGridView1.DataSource = Me.PersonalBindingSource
        Me.dataGridView1.Location = New System.Drawing.Point(21, 159)
        Me.dataGridView1.Name = "dataGridView1"
        Me.dataGridView1.Size = New System.Drawing.Size(431, 179)
        Me.dataGridView1.TabIndex = 41
        '
        'PersonalBindingSource
        '
        Me.PersonalBindingSource.DataMember = "Personal"
        Me.PersonalBindingSource.DataSource = Me.Database1DataSet
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(21, 125)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 40
        Me.btnExit.Text = "خروج"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(102, 125)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(75, 23)
        Me.btnsave.TabIndex = 39
        Me.btnsave.Text = "ثبت"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'IdPersonalTextBox
        '
        Me.IdPersonalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TableBindingSource, "name", True))
        Me.IdPersonalTextBox.Enabled = False
        Me.IdPersonalTextBox.Location = New System.Drawing.Point(145, 12)
        Me.IdPersonalTextBox.Name = "IdPersonalTextBox"
        Me.IdPersonalTextBox.Size = New System.Drawing.Size(200, 20)
        Me.IdPersonalTextBox.TabIndex = 38
        '
        'TableBindingSource
        '
        Me.TableBindingSource.DataMember = "Table"
        Me.TableBindingSource.DataSource = Me.DsPersonal1
        '
        'DsPersonal1
        '
        Me.DsPersonal1.DataSetName = "dsPersonal"
        Me.DsPersonal1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbChapter
        '
        Me.cmbChapter.DataSource = Me.ChapterBindingSource
        Me.cmbChapter.DisplayMember = "nameChapter"
        Me.cmbChapter.FormattingEnabled = True
        Me.cmbChapter.Location = New System.Drawing.Point(145, 38)
        Me.cmbChapter.Name = "cmbChapter"
        Me.cmbChapter.Size = New System.Drawing.Size(200, 21)
        Me.cmbChapter.TabIndex = 35
        Me.cmbChapter.ValueMember = "idChapter"
        '
        'ChapterBindingSource
        '
        Me.ChapterBindingSource.DataMember = "Chapter"
        Me.ChapterBindingSource.DataSource = Me.Database1DataSet
        '
        'nameTextBox
        '
        Me.nameTextBox.Location = New System.Drawing.Point(145, 91)
        Me.nameTextBox.Name = "nameTextBox"
        Me.nameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.nameTextBox.TabIndex = 33
        '
        'PersonalTableAdapter
        '
        Me.PersonalTableAdapter.ClearBeforeFill = True
        '
        'ChapterTableAdapter
        '
        Me.ChapterTableAdapter.ClearBeforeFill = True
        '
        'TypeUserTableAdapter
        '
        Me.TypeUserTableAdapter.ClearBeforeFill = True
        '
        'sdaPersonal
        '
        Me.sdaPersonal.SelectCommand = Me.sqlSelectCommand1
        Me.sdaPersonal.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("name", "name")})})
        '
        'sqlSelectCommand1
        '
        Me.sqlSelectCommand1.CommandText = "SELECT     COALESCE(MAX(idPersonal), 0) + 1 AS name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         Personal"
        Me.sqlSelectCommand1.Connection = Me.sqlConnection1
        '
        'sqlConnection1
        '
        Me.sqlConnection1.ConnectionString = Global.BimeVB.My.MySettings.Default.Database1ConnectionString
        Me.sqlConnection1.FireInfoMessageEventOnUserErrors = False
        '
        'IdPersonalDataGridViewTextBoxColumn
        '
        Me.IdPersonalDataGridViewTextBoxColumn.DataPropertyName = "idPersonal"
        Me.IdPersonalDataGridViewTextBoxColumn.HeaderText = "شماره پرسنل"
        Me.IdPersonalDataGridViewTextBoxColumn.Name = "IdPersonalDataGridViewTextBoxColumn"
        Me.IdPersonalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IdChapterDataGridViewTextBoxColumn
        '
        Me.IdChapterDataGridViewTextBoxColumn.DataPropertyName = "idChapter"
        Me.IdChapterDataGridViewTextBoxColumn.HeaderText = "کد شعبه"
        Me.IdChapterDataGridViewTextBoxColumn.Name = "IdChapterDataGridViewTextBoxColumn"
        '
        'IdTypeUserDataGridViewTextBoxColumn
        '
        Me.IdTypeUserDataGridViewTextBoxColumn.DataPropertyName = "idTypeUser"
        Me.IdTypeUserDataGridViewTextBoxColumn.HeaderText = "کد نوع کاربری"
        Me.IdTypeUserDataGridViewTextBoxColumn.Name = "IdTypeUserDataGridViewTextBoxColumn"
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "نام کاربر"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'Personal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(475, 374)
        Me.Controls.Add(Me.cmbtype)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.dataGridView1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(IdPersonalLabel)
        Me.Controls.Add(Me.IdPersonalTextBox)
        Me.Controls.Add(commentLabel)
        Me.Controls.Add(Me.cmbChapter)
        Me.Controls.Add(idChapterLabel)
        Me.Controls.Add(nameLabel)
        Me.Controls.Add(Me.nameTextBox)
        Me.Name = "Personal"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "مشخصات پرسنل"
        CType(Me.TypeUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPersonal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChapterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents cmbtype As System.Windows.Forms.ComboBox
    Private WithEvents btnDelete As System.Windows.Forms.Button
    Private WithEvents btnEdit As System.Windows.Forms.Button
    Private WithEvents dataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents btnExit As System.Windows.Forms.Button
    Private WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents IdPersonalTextBox As System.Windows.Forms.TextBox
    Private WithEvents cmbChapter As System.Windows.Forms.ComboBox
    Private WithEvents nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Database1DataSet As BimeVB.Database1DataSet
    Friend WithEvents PersonalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PersonalTableAdapter As BimeVB.Database1DataSetTableAdapters.PersonalTableAdapter
    Friend WithEvents ChapterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChapterTableAdapter As BimeVB.Database1DataSetTableAdapters.ChapterTableAdapter
    Friend WithEvents TypeUserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TypeUserTableAdapter As BimeVB.Database1DataSetTableAdapters.TypeUserTableAdapter
    Friend WithEvents TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsPersonal1 As BimeVB.dsPersonal
    Private WithEvents sdaPersonal As System.Data.SqlClient.SqlDataAdapter
    Private WithEvents sqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Private WithEvents sqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents IdPersonalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdChapterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdTypeUserDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
