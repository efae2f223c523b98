<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportUser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportUser))
        Me.cmbChapter = New System.Windows.Forms.ComboBox
        Me.ChapterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database1DataSet = New BimeVB.Database1DataSet
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.CrystalReportPersonal1 = New BimeVB.CrystalReportPersonal
        Me.sqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.sqlConnection1 = New System.Data.SqlClient.SqlConnection
        Me.sdaRP = New System.Data.SqlClient.SqlDataAdapter
        Me.DsRP1 = New BimeVB.dsRP
        Me.ChapterTableAdapter = New BimeVB.Database1DataSetTableAdapters.ChapterTableAdapter
        idChapterLabel = New System.Windows.Forms.Label
        CType(Me.ChapterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRP1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'idChapterLabel
        '
        idChapterLabel.AutoSize = True
        idChapterLabel.Location = New System.Drawing.Point(869, 15)
        idChapterLabel.Name = "idChapterLabel"
        idChapterLabel.Size = New System.Drawing.Size(47, 13)
        idChapterLabel.TabIndex = 15
        idChapterLabel.Text = "نام شعبه"
        '
        'cmbChapter
        '
        Me.cmbChapter.DataSource = Me.ChapterBindingSource
        Me.cmbChapter.DisplayMember = "nameChapter"
        Me.cmbChapter.FormattingEnabled = True
        Me.cmbChapter.Location = New System.Drawing.Point(663, 12)
        Me.cmbChapter.Name = "cmbChapter"
        Me.cmbChapter.Size = New System.Drawing.Size(200, 21)
        Me.cmbChapter.TabIndex = 16
        Me.cmbChapter.ValueMember = "idChapter"
        '
        'ChapterBindingSource
        '
        Me.ChapterBindingSource.DataMember = "Chapter"
        Me.ChapterBindingSource.DataSource = Me.Database1DataSet
        '
        'Database1DataSet
        '
        Me.Database1DataSet.DataSetName = "Database1DataSet"
        Me.Database1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = 0
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(12, 39)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.ReportSource = Me.CrystalReportPersonal1
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(904, 542)
        Me.CrystalReportViewer1.TabIndex = 17
        '
        'sqlSelectCommand1
        '
        Me.sqlSelectCommand1.CommandText = resources.GetString("sqlSelectCommand1.CommandText")
        Me.sqlSelectCommand1.Connection = Me.sqlConnection1
        Me.sqlSelectCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@idChapter", System.Data.SqlDbType.Int, 4, "idChapter")})
        '
        'sqlConnection1
        '
        Me.sqlConnection1.ConnectionString = Global.BimeVB.My.MySettings.Default.Database1ConnectionString
        Me.sqlConnection1.FireInfoMessageEventOnUserErrors = False
        '
        'sdaRP
        '
        Me.sdaRP.SelectCommand = Me.sqlSelectCommand1
        Me.sdaRP.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Chapter", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("idChapter", "idChapter"), New System.Data.Common.DataColumnMapping("nameChapter", "nameChapter"), New System.Data.Common.DataColumnMapping("NP", "NP"), New System.Data.Common.DataColumnMapping("Comment", "Comment")})})
        '
        'DsRP1
        '
        Me.DsRP1.DataSetName = "dsRP"
        Me.DsRP1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ChapterTableAdapter
        '
        Me.ChapterTableAdapter.ClearBeforeFill = True
        '
        'ReportUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(928, 593)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Controls.Add(Me.cmbChapter)
        Me.Controls.Add(idChapterLabel)
        Me.Name = "ReportUser"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "گزارشات کاربری"
        CType(Me.ChapterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRP1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents cmbChapter As System.Windows.Forms.ComboBox
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Private WithEvents sqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Private WithEvents sqlConnection1 As System.Data.SqlClient.SqlConnection
    Private WithEvents sdaRP As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents DsRP1 As BimeVB.dsRP
    Friend WithEvents Database1DataSet As BimeVB.Database1DataSet
    Friend WithEvents ChapterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChapterTableAdapter As BimeVB.Database1DataSetTableAdapters.ChapterTableAdapter
    Friend WithEvents CrystalReportPersonal1 As BimeVB.CrystalReportPersonal
End Class
