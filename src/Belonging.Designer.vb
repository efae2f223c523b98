<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Belonging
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
        Dim idChapterLabel As System.Windows.Forms.Label
        Dim codeamvalLabel As System.Windows.Forms.Label
        Dim typeLabel As System.Windows.Forms.Label
        Dim modelLabel As System.Windows.Forms.Label
        Dim markLabel As System.Windows.Forms.Label
        Dim noSeriyalLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Belonging))
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnsave = New System.Windows.Forms.Button
        Me.dataGridView1 = New System.Windows.Forms.DataGridView
        Me.IdBelongingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdChapterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodeamvalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ModelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MarkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NoSeriyalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BelongingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database1DataSet = New BimeVB.Database1DataSet
        Me.btnDelete = New System.Windows.Forms.Button
        Me.cmbtype = New System.Windows.Forms.ComboBox
        Me.cmbShobe = New System.Windows.Forms.ComboBox
        Me.ChapterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.codeamvalTextBox = New System.Windows.Forms.TextBox
        Me.modelTextBox = New System.Windows.Forms.TextBox
        Me.markTextBox = New System.Windows.Forms.TextBox
        Me.noSeriyalTextBox = New System.Windows.Forms.TextBox
        Me.ChapterTableAdapter = New BimeVB.Database1DataSetTableAdapters.ChapterTableAdapter
        Me.BelongingTableAdapter = New BimeVB.Database1DataSetTableAdapters.BelongingTableAdapter
        idChapterLabel = New System.Windows.Forms.Label
        codeamvalLabel = New System.Windows.Forms.Label
        typeLabel = New System.Windows.Forms.Label
        modelLabel = New System.Windows.Forms.Label
        markLabel = New System.Windows.Forms.Label
        noSeriyalLabel = New System.Windows.Forms.Label
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BelongingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChapterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'idChapterLabel
        '
        idChapterLabel.AutoSize = True
        idChapterLabel.Location = New System.Drawing.Point(448, 17)
        idChapterLabel.Name = "idChapterLabel"
        idChapterLabel.Size = New System.Drawing.Size(31, 13)
        idChapterLabel.TabIndex = 22
        idChapterLabel.Text = "شعبه"
        '
        'codeamvalLabel
        '
        codeamvalLabel.AutoSize = True
        codeamvalLabel.Location = New System.Drawing.Point(448, 43)
        codeamvalLabel.Name = "codeamvalLabel"
        codeamvalLabel.Size = New System.Drawing.Size(63, 13)
        codeamvalLabel.TabIndex = 23
        codeamvalLabel.Text = "شماره اموال"
        '
        'typeLabel
        '
        typeLabel.AutoSize = True
        typeLabel.Location = New System.Drawing.Point(448, 69)
        typeLabel.Name = "typeLabel"
        typeLabel.Size = New System.Drawing.Size(24, 13)
        typeLabel.TabIndex = 25
        typeLabel.Text = "نوع"
        '
        'modelLabel
        '
        modelLabel.AutoSize = True
        modelLabel.Location = New System.Drawing.Point(448, 95)
        modelLabel.Name = "modelLabel"
        modelLabel.Size = New System.Drawing.Size(24, 13)
        modelLabel.TabIndex = 26
        modelLabel.Text = "مدل"
        '
        'markLabel
        '
        markLabel.AutoSize = True
        markLabel.Location = New System.Drawing.Point(448, 121)
        markLabel.Name = "markLabel"
        markLabel.Size = New System.Drawing.Size(28, 13)
        markLabel.TabIndex = 28
        markLabel.Text = "مارک"
        '
        'noSeriyalLabel
        '
        noSeriyalLabel.AutoSize = True
        noSeriyalLabel.Location = New System.Drawing.Point(448, 147)
        noSeriyalLabel.Name = "noSeriyalLabel"
        noSeriyalLabel.Size = New System.Drawing.Size(68, 13)
        noSeriyalLabel.TabIndex = 30
        noSeriyalLabel.Text = "شماره سریال"
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(101, 387)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 37
        Me.btnEdit.Text = "ویرایش"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(10, 147)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 36
        Me.btnExit.Text = "خروج"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(91, 147)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(75, 23)
        Me.btnsave.TabIndex = 35
        Me.btnsave.Text = "ثبت"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'dataGridView1
        '
        Me.dataGridView1.AllowUserToAddRows = False
        Me.dataGridView1.AutoGenerateColumns = False
        Me.dataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdBelongingDataGridViewTextBoxColumn, Me.IdChapterDataGridViewTextBoxColumn, Me.CodeamvalDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.ModelDataGridViewTextBoxColumn, Me.MarkDataGridViewTextBoxColumn, Me.NoSeriyalDataGridViewTextBoxColumn})
        Me.dataGridView1.DataSource = Me.BelongingBindingSource
        Me.dataGridView1.Location = New System.Drawing.Point(10, 179)
        Me.dataGridView1.Name = "dataGridView1"
        Me.dataGridView1.Size = New System.Drawing.Size(503, 202)
        Me.dataGridView1.TabIndex = 34
        '
        'IdBelongingDataGridViewTextBoxColumn
        '
        Me.IdBelongingDataGridViewTextBoxColumn.DataPropertyName = "idBelonging"
        Me.IdBelongingDataGridViewTextBoxColumn.HeaderText = "کد متعلقات"
        Me.IdBelongingDataGridViewTextBoxColumn.Name = "IdBelongingDataGridViewTextBoxColumn"
        Me.IdBelongingDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IdChapterDataGridViewTextBoxColumn
        '
        Me.IdChapterDataGridViewTextBoxColumn.DataPropertyName = "idChapter"
        Me.IdChapterDataGridViewTextBoxColumn.HeaderText = "کد شعبه"
        Me.IdChapterDataGridViewTextBoxColumn.Name = "IdChapterDataGridViewTextBoxColumn"
        '
        'CodeamvalDataGridViewTextBoxColumn
        '
        Me.CodeamvalDataGridViewTextBoxColumn.DataPropertyName = "codeamval"
        Me.CodeamvalDataGridViewTextBoxColumn.HeaderText = "شماره اموال"
        Me.CodeamvalDataGridViewTextBoxColumn.Name = "CodeamvalDataGridViewTextBoxColumn"
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "نوع دستگاه"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        '
        'ModelDataGridViewTextBoxColumn
        '
        Me.ModelDataGridViewTextBoxColumn.DataPropertyName = "model"
        Me.ModelDataGridViewTextBoxColumn.HeaderText = "مدل"
        Me.ModelDataGridViewTextBoxColumn.Name = "ModelDataGridViewTextBoxColumn"
        '
        'MarkDataGridViewTextBoxColumn
        '
        Me.MarkDataGridViewTextBoxColumn.DataPropertyName = "mark"
        Me.MarkDataGridViewTextBoxColumn.HeaderText = "مارک"
        Me.MarkDataGridViewTextBoxColumn.Name = "MarkDataGridViewTextBoxColumn"
        '
        'NoSeriyalDataGridViewTextBoxColumn
        '
        Me.NoSeriyalDataGridViewTextBoxColumn.DataPropertyName = "NoSeriyal"
        Me.NoSeriyalDataGridViewTextBoxColumn.HeaderText = "شماره سریال"
        Me.NoSeriyalDataGridViewTextBoxColumn.Name = "NoSeriyalDataGridViewTextBoxColumn"
        '
        'BelongingBindingSource
        '
        Me.BelongingBindingSource.DataMember = "Belonging"
        Me.BelongingBindingSource.DataSource = Me.Database1DataSet
        '
        'Database1DataSet
        '
        Me.Database1DataSet.DataSetName = "Database1DataSet"
        Me.Database1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(10, 387)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 38
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'cmbtype
        '
        Me.cmbtype.FormattingEnabled = True
        Me.cmbtype.Items.AddRange(New Object() {"چاپگر", "اسکنر"})
        Me.cmbtype.Location = New System.Drawing.Point(231, 66)
        Me.cmbtype.Name = "cmbtype"
        Me.cmbtype.Size = New System.Drawing.Size(200, 21)
        Me.cmbtype.TabIndex = 33
        '
        'cmbShobe
        '
        Me.cmbShobe.DataSource = Me.ChapterBindingSource
        Me.cmbShobe.DisplayMember = "nameChapter"
        Me.cmbShobe.FormattingEnabled = True
        Me.cmbShobe.Location = New System.Drawing.Point(231, 14)
        Me.cmbShobe.Name = "cmbShobe"
        Me.cmbShobe.Size = New System.Drawing.Size(200, 21)
        Me.cmbShobe.TabIndex = 32
        Me.cmbShobe.ValueMember = "idChapter"
        '
        'ChapterBindingSource
        '
        Me.ChapterBindingSource.DataMember = "Chapter"
        Me.ChapterBindingSource.DataSource = Me.Database1DataSet
        '
        'codeamvalTextBox
        '
        Me.codeamvalTextBox.Location = New System.Drawing.Point(231, 40)
        Me.codeamvalTextBox.Name = "codeamvalTextBox"
        Me.codeamvalTextBox.Size = New System.Drawing.Size(200, 20)
        Me.codeamvalTextBox.TabIndex = 24
        '
        'modelTextBox
        '
        Me.modelTextBox.Location = New System.Drawing.Point(231, 92)
        Me.modelTextBox.Name = "modelTextBox"
        Me.modelTextBox.Size = New System.Drawing.Size(200, 20)
        Me.modelTextBox.TabIndex = 27
        '
        'markTextBox
        '
        Me.markTextBox.Location = New System.Drawing.Point(231, 118)
        Me.markTextBox.Name = "markTextBox"
        Me.markTextBox.Size = New System.Drawing.Size(200, 20)
        Me.markTextBox.TabIndex = 29
        '
        'noSeriyalTextBox
        '
        Me.noSeriyalTextBox.Location = New System.Drawing.Point(231, 144)
        Me.noSeriyalTextBox.Name = "noSeriyalTextBox"
        Me.noSeriyalTextBox.Size = New System.Drawing.Size(200, 20)
        Me.noSeriyalTextBox.TabIndex = 31
        '
        'ChapterTableAdapter
        '
        Me.ChapterTableAdapter.ClearBeforeFill = True
        '
        'BelongingTableAdapter
        '
        Me.BelongingTableAdapter.ClearBeforeFill = True
        '
        'Belonging
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(530, 419)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.dataGridView1)
        Me.Controls.Add(idChapterLabel)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.cmbtype)
        Me.Controls.Add(Me.cmbShobe)
        Me.Controls.Add(codeamvalLabel)
        Me.Controls.Add(Me.codeamvalTextBox)
        Me.Controls.Add(typeLabel)
        Me.Controls.Add(modelLabel)
        Me.Controls.Add(Me.modelTextBox)
        Me.Controls.Add(markLabel)
        Me.Controls.Add(Me.markTextBox)
        Me.Controls.Add(Me.noSeriyalTextBox)
        Me.Controls.Add(noSeriyalLabel)
        Me.Name = "Belonging"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "متعلقات(چاپگر و اسکنر)"
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BelongingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChapterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents btnEdit As System.Windows.Forms.Button
    Private WithEvents btnExit As System.Windows.Forms.Button
    Private WithEvents btnsave As System.Windows.Forms.Button
    Private WithEvents dataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents btnDelete As System.Windows.Forms.Button
    Private WithEvents cmbtype As System.Windows.Forms.ComboBox
    Private WithEvents cmbShobe As System.Windows.Forms.ComboBox
    Private WithEvents codeamvalTextBox As System.Windows.Forms.TextBox
    Private WithEvents modelTextBox As System.Windows.Forms.TextBox
    Private WithEvents markTextBox As System.Windows.Forms.TextBox
    Private WithEvents noSeriyalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Database1DataSet As BimeVB.Database1DataSet
    Friend WithEvents ChapterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChapterTableAdapter As BimeVB.Database1DataSetTableAdapters.ChapterTableAdapter
    Friend WithEvents BelongingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BelongingTableAdapter As BimeVB.Database1DataSetTableAdapters.BelongingTableAdapter
    Friend WithEvents IdBelongingDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdChapterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeamvalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ModelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MarkDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoSeriyalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
