<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class typePersonal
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
        Dim commentLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(typePersonal))
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.dataGridView1 = New System.Windows.Forms.DataGridView
        Me.TypeUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database1DataSet = New BimeVB.Database1DataSet
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnsave = New System.Windows.Forms.Button
        Me.commentTextBox = New System.Windows.Forms.TextBox
        Me.TypeUserTableAdapter = New BimeVB.Database1DataSetTableAdapters.TypeUserTableAdapter
        Me.IdTypeUserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CommentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        commentLabel = New System.Windows.Forms.Label
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypeUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'commentLabel
        '
        commentLabel.AutoSize = True
        commentLabel.Location = New System.Drawing.Point(350, 27)
        commentLabel.Name = "commentLabel"
        commentLabel.Size = New System.Drawing.Size(124, 13)
        commentLabel.TabIndex = 29
        commentLabel.Text = "نوع کار کاربر با کامپیوتر"
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(15, 294)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 35
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(96, 294)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 34
        Me.btnEdit.Text = "ویرایش"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'dataGridView1
        '
        Me.dataGridView1.AllowUserToAddRows = False
        Me.dataGridView1.AutoGenerateColumns = False
        Me.dataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdTypeUserDataGridViewTextBoxColumn, Me.CommentDataGridViewTextBoxColumn})
        Me.dataGridView1.DataSource = Me.TypeUserBindingSource
        Me.dataGridView1.Location = New System.Drawing.Point(15, 117)
        Me.dataGridView1.Name = "dataGridView1"
        Me.dataGridView1.Size = New System.Drawing.Size(444, 171)
        Me.dataGridView1.TabIndex = 33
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
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(15, 88)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 32
        Me.btnExit.Text = "خروج"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(96, 88)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(75, 23)
        Me.btnsave.TabIndex = 31
        Me.btnsave.Text = "ثبت"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'commentTextBox
        '
        Me.commentTextBox.Location = New System.Drawing.Point(47, 24)
        Me.commentTextBox.Multiline = True
        Me.commentTextBox.Name = "commentTextBox"
        Me.commentTextBox.Size = New System.Drawing.Size(297, 58)
        Me.commentTextBox.TabIndex = 30
        '
        'TypeUserTableAdapter
        '
        Me.TypeUserTableAdapter.ClearBeforeFill = True
        '
        'IdTypeUserDataGridViewTextBoxColumn
        '
        Me.IdTypeUserDataGridViewTextBoxColumn.DataPropertyName = "idTypeUser"
        Me.IdTypeUserDataGridViewTextBoxColumn.HeaderText = "کد نوع کاربر"
        Me.IdTypeUserDataGridViewTextBoxColumn.Name = "IdTypeUserDataGridViewTextBoxColumn"
        Me.IdTypeUserDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CommentDataGridViewTextBoxColumn
        '
        Me.CommentDataGridViewTextBoxColumn.DataPropertyName = "Comment"
        Me.CommentDataGridViewTextBoxColumn.HeaderText = "کاری که کاربر انجام می دهد"
        Me.CommentDataGridViewTextBoxColumn.Name = "CommentDataGridViewTextBoxColumn"
        Me.CommentDataGridViewTextBoxColumn.Width = 300
        '
        'typePersonal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(483, 330)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.dataGridView1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(commentLabel)
        Me.Controls.Add(Me.commentTextBox)
        Me.Name = "typePersonal"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "نوع کاربر"
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents btnDelete As System.Windows.Forms.Button
    Private WithEvents btnEdit As System.Windows.Forms.Button
    Private WithEvents dataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents btnExit As System.Windows.Forms.Button
    Private WithEvents btnsave As System.Windows.Forms.Button
    Private WithEvents commentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Database1DataSet As BimeVB.Database1DataSet
    Friend WithEvents TypeUserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TypeUserTableAdapter As BimeVB.Database1DataSetTableAdapters.TypeUserTableAdapter
    Friend WithEvents IdTypeUserDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
