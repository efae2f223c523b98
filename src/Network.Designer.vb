<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Network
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
        Dim codeamvalLabel As System.Windows.Forms.Label
        Dim label1 As System.Windows.Forms.Label
        Dim noserialLabel As System.Windows.Forms.Label
        Dim modelLabel As System.Windows.Forms.Label
        Dim typeDastgahLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Network))
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.dataGridView1 = New System.Windows.Forms.DataGridView
        Me.NetworkPowerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database1DataSet = New BimeVB.Database1DataSet
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnsave = New System.Windows.Forms.Button
        Me.cmbChapter = New System.Windows.Forms.ComboBox
        Me.ChapterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.codeamvalTextBox = New System.Windows.Forms.TextBox
        Me.noserialTextBox = New System.Windows.Forms.TextBox
        Me.modelTextBox = New System.Windows.Forms.TextBox
        Me.typeDastgahTextBox = New System.Windows.Forms.TextBox
        Me.ChapterTableAdapter = New BimeVB.Database1DataSetTableAdapters.ChapterTableAdapter
        Me.NetworkPowerTableAdapter = New BimeVB.Database1DataSetTableAdapters.NetworkPowerTableAdapter
        Me.IdNetworkPowerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdChapterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodeamvalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NoserialDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ModelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TypeDastgahDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        codeamvalLabel = New System.Windows.Forms.Label
        label1 = New System.Windows.Forms.Label
        noserialLabel = New System.Windows.Forms.Label
        modelLabel = New System.Windows.Forms.Label
        typeDastgahLabel = New System.Windows.Forms.Label
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NetworkPowerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChapterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'codeamvalLabel
        '
        codeamvalLabel.AutoSize = True
        codeamvalLabel.Location = New System.Drawing.Point(411, 46)
        codeamvalLabel.Name = "codeamvalLabel"
        codeamvalLabel.Size = New System.Drawing.Size(63, 13)
        codeamvalLabel.TabIndex = 36
        codeamvalLabel.Text = "شماره اموال"
        '
        'label1
        '
        label1.AutoSize = True
        label1.Location = New System.Drawing.Point(411, 19)
        label1.Name = "label1"
        label1.Size = New System.Drawing.Size(47, 13)
        label1.TabIndex = 34
        label1.Text = "نام شعبه"
        '
        'noserialLabel
        '
        noserialLabel.AutoSize = True
        noserialLabel.Location = New System.Drawing.Point(411, 72)
        noserialLabel.Name = "noserialLabel"
        noserialLabel.Size = New System.Drawing.Size(68, 13)
        noserialLabel.TabIndex = 28
        noserialLabel.Text = "شماره سریال"
        '
        'modelLabel
        '
        modelLabel.AutoSize = True
        modelLabel.Location = New System.Drawing.Point(411, 98)
        modelLabel.Name = "modelLabel"
        modelLabel.Size = New System.Drawing.Size(24, 13)
        modelLabel.TabIndex = 30
        modelLabel.Text = "مدل"
        '
        'typeDastgahLabel
        '
        typeDastgahLabel.AutoSize = True
        typeDastgahLabel.Location = New System.Drawing.Point(411, 124)
        typeDastgahLabel.Name = "typeDastgahLabel"
        typeDastgahLabel.Size = New System.Drawing.Size(62, 13)
        typeDastgahLabel.TabIndex = 32
        typeDastgahLabel.Text = "نوع دستگاه"
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(12, 381)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 41
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(93, 381)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 40
        Me.btnEdit.Text = "ویرایش"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'dataGridView1
        '
        Me.dataGridView1.AllowUserToAddRows = False
        Me.dataGridView1.AutoGenerateColumns = False
        Me.dataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdNetworkPowerDataGridViewTextBoxColumn, Me.IdChapterDataGridViewTextBoxColumn, Me.CodeamvalDataGridViewTextBoxColumn, Me.NoserialDataGridViewTextBoxColumn, Me.ModelDataGridViewTextBoxColumn, Me.TypeDastgahDataGridViewTextBoxColumn})
        Me.dataGridView1.DataSource = Me.NetworkPowerBindingSource
        Me.dataGridView1.Location = New System.Drawing.Point(12, 159)
        Me.dataGridView1.Name = "dataGridView1"
        Me.dataGridView1.Size = New System.Drawing.Size(458, 216)
        Me.dataGridView1.TabIndex = 39
        '
        'NetworkPowerBindingSource
        '
        Me.NetworkPowerBindingSource.DataMember = "NetworkPower"
        Me.NetworkPowerBindingSource.DataSource = Me.Database1DataSet
        '
        'Database1DataSet
        '
        Me.Database1DataSet.DataSetName = "Database1DataSet"
        Me.Database1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(12, 119)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 38
        Me.btnExit.Text = "خروج"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(93, 119)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(75, 23)
        Me.btnsave.TabIndex = 37
        Me.btnsave.Text = "ثبت"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'cmbChapter
        '
        Me.cmbChapter.DataSource = Me.ChapterBindingSource
        Me.cmbChapter.DisplayMember = "nameChapter"
        Me.cmbChapter.FormattingEnabled = True
        Me.cmbChapter.Location = New System.Drawing.Point(205, 16)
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
        'codeamvalTextBox
        '
        Me.codeamvalTextBox.Location = New System.Drawing.Point(205, 43)
        Me.codeamvalTextBox.Name = "codeamvalTextBox"
        Me.codeamvalTextBox.Size = New System.Drawing.Size(200, 20)
        Me.codeamvalTextBox.TabIndex = 27
        '
        'noserialTextBox
        '
        Me.noserialTextBox.Location = New System.Drawing.Point(205, 69)
        Me.noserialTextBox.Name = "noserialTextBox"
        Me.noserialTextBox.Size = New System.Drawing.Size(200, 20)
        Me.noserialTextBox.TabIndex = 29
        '
        'modelTextBox
        '
        Me.modelTextBox.Location = New System.Drawing.Point(205, 95)
        Me.modelTextBox.Name = "modelTextBox"
        Me.modelTextBox.Size = New System.Drawing.Size(200, 20)
        Me.modelTextBox.TabIndex = 31
        '
        'typeDastgahTextBox
        '
        Me.typeDastgahTextBox.Location = New System.Drawing.Point(205, 121)
        Me.typeDastgahTextBox.Name = "typeDastgahTextBox"
        Me.typeDastgahTextBox.Size = New System.Drawing.Size(200, 20)
        Me.typeDastgahTextBox.TabIndex = 33
        '
        'ChapterTableAdapter
        '
        Me.ChapterTableAdapter.ClearBeforeFill = True
        '
        'NetworkPowerTableAdapter
        '
        Me.NetworkPowerTableAdapter.ClearBeforeFill = True
        '
        'IdNetworkPowerDataGridViewTextBoxColumn
        '
        Me.IdNetworkPowerDataGridViewTextBoxColumn.DataPropertyName = "idNetworkPower"
        Me.IdNetworkPowerDataGridViewTextBoxColumn.HeaderText = "شماره تجهیزات شبکه"
        Me.IdNetworkPowerDataGridViewTextBoxColumn.Name = "IdNetworkPowerDataGridViewTextBoxColumn"
        Me.IdNetworkPowerDataGridViewTextBoxColumn.ReadOnly = True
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
        'NoserialDataGridViewTextBoxColumn
        '
        Me.NoserialDataGridViewTextBoxColumn.DataPropertyName = "Noserial"
        Me.NoserialDataGridViewTextBoxColumn.HeaderText = "شماره سریال"
        Me.NoserialDataGridViewTextBoxColumn.Name = "NoserialDataGridViewTextBoxColumn"
        '
        'ModelDataGridViewTextBoxColumn
        '
        Me.ModelDataGridViewTextBoxColumn.DataPropertyName = "model"
        Me.ModelDataGridViewTextBoxColumn.HeaderText = "مدل"
        Me.ModelDataGridViewTextBoxColumn.Name = "ModelDataGridViewTextBoxColumn"
        '
        'TypeDastgahDataGridViewTextBoxColumn
        '
        Me.TypeDastgahDataGridViewTextBoxColumn.DataPropertyName = "typeDastgah"
        Me.TypeDastgahDataGridViewTextBoxColumn.HeaderText = "نوع دستگاه"
        Me.TypeDastgahDataGridViewTextBoxColumn.Name = "TypeDastgahDataGridViewTextBoxColumn"
        '
        'Network
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(492, 410)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.dataGridView1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(codeamvalLabel)
        Me.Controls.Add(Me.cmbChapter)
        Me.Controls.Add(label1)
        Me.Controls.Add(Me.codeamvalTextBox)
        Me.Controls.Add(noserialLabel)
        Me.Controls.Add(Me.noserialTextBox)
        Me.Controls.Add(modelLabel)
        Me.Controls.Add(Me.modelTextBox)
        Me.Controls.Add(typeDastgahLabel)
        Me.Controls.Add(Me.typeDastgahTextBox)
        Me.Name = "Network"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "تجهیزات شبکه و برق اضطراری"
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NetworkPowerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChapterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents btnDelete As System.Windows.Forms.Button
    Private WithEvents btnEdit As System.Windows.Forms.Button
    Private WithEvents dataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents btnExit As System.Windows.Forms.Button
    Private WithEvents btnsave As System.Windows.Forms.Button
    Private WithEvents cmbChapter As System.Windows.Forms.ComboBox
    Private WithEvents codeamvalTextBox As System.Windows.Forms.TextBox
    Private WithEvents noserialTextBox As System.Windows.Forms.TextBox
    Private WithEvents modelTextBox As System.Windows.Forms.TextBox
    Private WithEvents typeDastgahTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Database1DataSet As BimeVB.Database1DataSet
    Friend WithEvents ChapterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChapterTableAdapter As BimeVB.Database1DataSetTableAdapters.ChapterTableAdapter
    Friend WithEvents NetworkPowerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NetworkPowerTableAdapter As BimeVB.Database1DataSetTableAdapters.NetworkPowerTableAdapter
    Friend WithEvents IdNetworkPowerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdChapterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeamvalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoserialDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ModelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDastgahDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
