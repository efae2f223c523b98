<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Room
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
        Dim nameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Room))
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnsave = New System.Windows.Forms.Button
        Me.dataGridView1 = New System.Windows.Forms.DataGridView
        Me.RoomBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database1DataSet = New BimeVB.Database1DataSet
        Me.cmbChapter = New System.Windows.Forms.ComboBox
        Me.ChapterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.nameTextBox = New System.Windows.Forms.TextBox
        Me.RoomTableAdapter = New BimeVB.Database1DataSetTableAdapters.RoomTableAdapter
        Me.ChapterTableAdapter = New BimeVB.Database1DataSetTableAdapters.ChapterTableAdapter
        Me.IdRoomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdChapterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        idChapterLabel = New System.Windows.Forms.Label
        nameLabel = New System.Windows.Forms.Label
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoomBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChapterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'idChapterLabel
        '
        idChapterLabel.AutoSize = True
        idChapterLabel.Location = New System.Drawing.Point(356, 15)
        idChapterLabel.Name = "idChapterLabel"
        idChapterLabel.Size = New System.Drawing.Size(47, 13)
        idChapterLabel.TabIndex = 24
        idChapterLabel.Text = "نام شعبه"
        '
        'nameLabel
        '
        nameLabel.AutoSize = True
        nameLabel.Location = New System.Drawing.Point(356, 41)
        nameLabel.Name = "nameLabel"
        nameLabel.Size = New System.Drawing.Size(67, 13)
        nameLabel.TabIndex = 25
        nameLabel.Text = "نام محل-اداره"
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(12, 301)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 32
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(103, 301)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 31
        Me.btnEdit.Text = "ویرایش"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(12, 66)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 30
        Me.btnExit.Text = "خروج"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(93, 66)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(75, 23)
        Me.btnsave.TabIndex = 29
        Me.btnsave.Text = "ثبت"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'dataGridView1
        '
        Me.dataGridView1.AllowUserToAddRows = False
        Me.dataGridView1.AutoGenerateColumns = False
        Me.dataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdRoomDataGridViewTextBoxColumn, Me.IdChapterDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn})
        Me.dataGridView1.DataSource = Me.RoomBindingSource
        Me.dataGridView1.Location = New System.Drawing.Point(12, 95)
        Me.dataGridView1.Name = "dataGridView1"
        Me.dataGridView1.Size = New System.Drawing.Size(408, 200)
        Me.dataGridView1.TabIndex = 28
        '
        'RoomBindingSource
        '
        Me.RoomBindingSource.DataMember = "Room"
        Me.RoomBindingSource.DataSource = Me.Database1DataSet
        '
        'Database1DataSet
        '
        Me.Database1DataSet.DataSetName = "Database1DataSet"
        Me.Database1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbChapter
        '
        Me.cmbChapter.DataSource = Me.ChapterBindingSource
        Me.cmbChapter.DisplayMember = "nameChapter"
        Me.cmbChapter.FormattingEnabled = True
        Me.cmbChapter.Location = New System.Drawing.Point(150, 12)
        Me.cmbChapter.Name = "cmbChapter"
        Me.cmbChapter.Size = New System.Drawing.Size(200, 21)
        Me.cmbChapter.TabIndex = 27
        Me.cmbChapter.ValueMember = "idChapter"
        '
        'ChapterBindingSource
        '
        Me.ChapterBindingSource.DataMember = "Chapter"
        Me.ChapterBindingSource.DataSource = Me.Database1DataSet
        '
        'nameTextBox
        '
        Me.nameTextBox.Location = New System.Drawing.Point(150, 38)
        Me.nameTextBox.Name = "nameTextBox"
        Me.nameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.nameTextBox.TabIndex = 26
        '
        'RoomTableAdapter
        '
        Me.RoomTableAdapter.ClearBeforeFill = True
        '
        'ChapterTableAdapter
        '
        Me.ChapterTableAdapter.ClearBeforeFill = True
        '
        'IdRoomDataGridViewTextBoxColumn
        '
        Me.IdRoomDataGridViewTextBoxColumn.DataPropertyName = "idRoom"
        Me.IdRoomDataGridViewTextBoxColumn.HeaderText = "کد محل استقرار"
        Me.IdRoomDataGridViewTextBoxColumn.Name = "IdRoomDataGridViewTextBoxColumn"
        Me.IdRoomDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IdChapterDataGridViewTextBoxColumn
        '
        Me.IdChapterDataGridViewTextBoxColumn.DataPropertyName = "idChapter"
        Me.IdChapterDataGridViewTextBoxColumn.HeaderText = "کد شعبه"
        Me.IdChapterDataGridViewTextBoxColumn.Name = "IdChapterDataGridViewTextBoxColumn"
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "نام محل استقرار"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'Room
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(430, 328)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.dataGridView1)
        Me.Controls.Add(Me.cmbChapter)
        Me.Controls.Add(idChapterLabel)
        Me.Controls.Add(nameLabel)
        Me.Controls.Add(Me.nameTextBox)
        Me.Name = "Room"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "اداره(محل استقرار سیستم) "
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoomBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChapterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents btnDelete As System.Windows.Forms.Button
    Private WithEvents btnEdit As System.Windows.Forms.Button
    Private WithEvents btnExit As System.Windows.Forms.Button
    Private WithEvents btnsave As System.Windows.Forms.Button
    Private WithEvents dataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents cmbChapter As System.Windows.Forms.ComboBox
    Private WithEvents nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Database1DataSet As BimeVB.Database1DataSet
    Friend WithEvents RoomBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RoomTableAdapter As BimeVB.Database1DataSetTableAdapters.RoomTableAdapter
    Friend WithEvents ChapterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChapterTableAdapter As BimeVB.Database1DataSetTableAdapters.ChapterTableAdapter
    Friend WithEvents IdRoomDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdChapterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
