<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Case2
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
        Me.components = New System.ComponentModel.Container()
        Dim cDROMLabel As System.Windows.Forms.Label
        Dim cDRWLabel As System.Windows.Forms.Label
        Dim codeAmvalLabel As System.Windows.Forms.Label
        Dim cPULabel As System.Windows.Forms.Label
        Dim dateGarrantyLabel As System.Windows.Forms.Label
        Dim dVDROMLabel As System.Windows.Forms.Label
        Dim dVDRWLabel As System.Windows.Forms.Label
        Dim fDDLabel As System.Windows.Forms.Label
        Dim garrantyLabel As System.Windows.Forms.Label
        Dim hDDLabel As System.Windows.Forms.Label
        Dim idRoomLabel As System.Windows.Forms.Label
        Dim label1 As System.Windows.Forms.Label
        Dim label2 As System.Windows.Forms.Label
        Dim mBLabel As System.Windows.Forms.Label
        Dim mONITORLabel As System.Windows.Forms.Label
        Dim mOUSELabel As System.Windows.Forms.Label
        Dim nameLabel As System.Windows.Forms.Label
        Dim otherLabel As System.Windows.Forms.Label
        Dim pOWERLabel As System.Windows.Forms.Label
        Dim rAMLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Case2))
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.dataGridView1 = New System.Windows.Forms.DataGridView()
        Me.CaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database1DataSet = New BimeVB.Database1DataSet()
        Me.cmbRoom = New System.Windows.Forms.ComboBox()
        Me.RoomBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbChapter = New System.Windows.Forms.ComboBox()
        Me.ChapterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.nameTextBox = New System.Windows.Forms.TextBox()
        Me.codeAmvalTextBox = New System.Windows.Forms.TextBox()
        Me.mBTextBox = New System.Windows.Forms.TextBox()
        Me.cPUTextBox = New System.Windows.Forms.TextBox()
        Me.hDDTextBox = New System.Windows.Forms.TextBox()
        Me.rAMTextBox = New System.Windows.Forms.TextBox()
        Me.fDDTextBox = New System.Windows.Forms.TextBox()
        Me.vGATextBox = New System.Windows.Forms.TextBox()
        Me.mONITORTextBox = New System.Windows.Forms.TextBox()
        Me.pOWERTextBox = New System.Windows.Forms.TextBox()
        Me.mOUSETextBox = New System.Windows.Forms.TextBox()
        Me.sOUNDTextBox = New System.Windows.Forms.TextBox()
        Me.sPEAKERTextBox = New System.Windows.Forms.TextBox()
        Me.cDROMTextBox = New System.Windows.Forms.TextBox()
        Me.cDRWTextBox = New System.Windows.Forms.TextBox()
        Me.dVDROMTextBox = New System.Windows.Forms.TextBox()
        Me.dVDRWTextBox = New System.Windows.Forms.TextBox()
        Me.cOMBOTextBox = New System.Windows.Forms.TextBox()
        Me.otherTextBox = New System.Windows.Forms.TextBox()
        Me.garrantyTextBox = New System.Windows.Forms.TextBox()
        Me.dateGarrantyTextBox = New System.Windows.Forms.TextBox()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.CaseTableAdapter = New BimeVB.Database1DataSetTableAdapters.CaseTableAdapter()
        Me.ChapterTableAdapter = New BimeVB.Database1DataSetTableAdapters.ChapterTableAdapter()
        Me.RoomTableAdapter = New BimeVB.Database1DataSetTableAdapters.RoomTableAdapter()
        Me.IdCaseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdChapterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdRoomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeAmvalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CPUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HDDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RAMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FDDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VGADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONITORDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.POWERDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MOUSEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SOUNDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPEAKERDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CDROMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CDRWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DVDROMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DVDRWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COMBODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GarrantyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateGarrantyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OtherDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        label2 = New System.Windows.Forms.Label()
        label1 = New System.Windows.Forms.Label()
        nameLabel = New System.Windows.Forms.Label()
        idRoomLabel = New System.Windows.Forms.Label()
        codeAmvalLabel = New System.Windows.Forms.Label()
        mBLabel = New System.Windows.Forms.Label()
        cPULabel = New System.Windows.Forms.Label()
        hDDLabel = New System.Windows.Forms.Label()
        rAMLabel = New System.Windows.Forms.Label()
        fDDLabel = New System.Windows.Forms.Label()
        Dim sOUNDLabel As System.Windows.Forms.Label
        Dim sPEAKERLabel As System.Windows.Forms.Label
        Dim vGALabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        mONITORLabel = New System.Windows.Forms.Label()
        pOWERLabel = New System.Windows.Forms.Label()
        mOUSELabel = New System.Windows.Forms.Label()
        sOUNDLabel = New System.Windows.Forms.Label()
        sPEAKERLabel = New System.Windows.Forms.Label()
        cDROMLabel = New System.Windows.Forms.Label()
        cDRWLabel = New System.Windows.Forms.Label()
        dVDROMLabel = New System.Windows.Forms.Label()
        dVDRWLabel = New System.Windows.Forms.Label()
        otherLabel = New System.Windows.Forms.Label()
        garrantyLabel = New System.Windows.Forms.Label()
        dateGarrantyLabel = New System.Windows.Forms.Label()
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoomBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChapterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'label2
        '
        label2.AutoSize = True
        label2.Location = New System.Drawing.Point(218, 98)
        label2.Name = "label2"
        label2.Size = New System.Drawing.Size(46, 13)
        label2.TabIndex = 101
        label2.Text = "COMBO"
        '
        'label1
        '
        label1.AutoSize = True
        label1.Location = New System.Drawing.Point(830, 44)
        label1.Name = "label1"
        label1.Size = New System.Drawing.Size(47, 13)
        label1.TabIndex = 98
        label1.Text = "نام شعبه"
        '
        'nameLabel
        '
        nameLabel.AutoSize = True
        nameLabel.Location = New System.Drawing.Point(826, 18)
        nameLabel.Name = "nameLabel"
        nameLabel.Size = New System.Drawing.Size(94, 13)
        nameLabel.TabIndex = 56
        nameLabel.Text = "شماره-مدل دستگاه"
        '
        'idRoomLabel
        '
        idRoomLabel.AutoSize = True
        idRoomLabel.Location = New System.Drawing.Point(830, 71)
        idRoomLabel.Name = "idRoomLabel"
        idRoomLabel.Size = New System.Drawing.Size(63, 13)
        idRoomLabel.TabIndex = 58
        idRoomLabel.Text = "محل استقرار"
        '
        'codeAmvalLabel
        '
        codeAmvalLabel.AutoSize = True
        codeAmvalLabel.Location = New System.Drawing.Point(830, 98)
        codeAmvalLabel.Name = "codeAmvalLabel"
        codeAmvalLabel.Size = New System.Drawing.Size(63, 13)
        codeAmvalLabel.TabIndex = 59
        codeAmvalLabel.Text = "شماره اموال"
        '
        'mBLabel
        '
        mBLabel.AutoSize = True
        mBLabel.Location = New System.Drawing.Point(830, 176)
        mBLabel.Name = "mBLabel"
        mBLabel.Size = New System.Drawing.Size(23, 13)
        mBLabel.TabIndex = 61
        mBLabel.Text = "MB"
        '
        'cPULabel
        '
        cPULabel.AutoSize = True
        cPULabel.Location = New System.Drawing.Point(218, 174)
        cPULabel.Name = "cPULabel"
        cPULabel.Size = New System.Drawing.Size(29, 13)
        cPULabel.TabIndex = 63
        cPULabel.Text = "CPU"
        '
        'hDDLabel
        '
        hDDLabel.AutoSize = True
        hDDLabel.Location = New System.Drawing.Point(830, 202)
        hDDLabel.Name = "hDDLabel"
        hDDLabel.Size = New System.Drawing.Size(31, 13)
        hDDLabel.TabIndex = 65
        hDDLabel.Text = "HDD"
        '
        'rAMLabel
        '
        rAMLabel.AutoSize = True
        rAMLabel.Location = New System.Drawing.Point(218, 124)
        rAMLabel.Name = "rAMLabel"
        rAMLabel.Size = New System.Drawing.Size(31, 13)
        rAMLabel.TabIndex = 67
        rAMLabel.Text = "RAM"
        '
        'fDDLabel
        '
        fDDLabel.AutoSize = True
        fDDLabel.Location = New System.Drawing.Point(218, 150)
        fDDLabel.Name = "fDDLabel"
        fDDLabel.Size = New System.Drawing.Size(29, 13)
        fDDLabel.TabIndex = 69
        fDDLabel.Text = "FDD"
        '
        'vGALabel
        '
        vGALabel.AutoSize = True
        vGALabel.Location = New System.Drawing.Point(537, 18)
        vGALabel.Name = "vGALabel"
        vGALabel.Size = New System.Drawing.Size(29, 13)
        vGALabel.TabIndex = 71
        vGALabel.Text = "VGA"
        '
        'mONITORLabel
        '
        mONITORLabel.AutoSize = True
        mONITORLabel.Location = New System.Drawing.Point(535, 44)
        mONITORLabel.Name = "mONITORLabel"
        mONITORLabel.Size = New System.Drawing.Size(58, 13)
        mONITORLabel.TabIndex = 73
        mONITORLabel.Text = "MONITOR"
        '
        'pOWERLabel
        '
        pOWERLabel.AutoSize = True
        pOWERLabel.Location = New System.Drawing.Point(536, 70)
        pOWERLabel.Name = "pOWERLabel"
        pOWERLabel.Size = New System.Drawing.Size(48, 13)
        pOWERLabel.TabIndex = 75
        pOWERLabel.Text = "POWER"
        '
        'mOUSELabel
        '
        mOUSELabel.AutoSize = True
        mOUSELabel.Location = New System.Drawing.Point(535, 94)
        mOUSELabel.Name = "mOUSELabel"
        mOUSELabel.Size = New System.Drawing.Size(46, 13)
        mOUSELabel.TabIndex = 77
        mOUSELabel.Text = "MOUSE"
        '
        'sOUNDLabel
        '
        sOUNDLabel.AutoSize = True
        sOUNDLabel.Location = New System.Drawing.Point(537, 122)
        sOUNDLabel.Name = "sOUNDLabel"
        sOUNDLabel.Size = New System.Drawing.Size(46, 13)
        sOUNDLabel.TabIndex = 79
        sOUNDLabel.Text = "SOUND"
        '
        'sPEAKERLabel
        '
        sPEAKERLabel.AutoSize = True
        sPEAKERLabel.Location = New System.Drawing.Point(534, 148)
        sPEAKERLabel.Name = "sPEAKERLabel"
        sPEAKERLabel.Size = New System.Drawing.Size(57, 13)
        sPEAKERLabel.TabIndex = 81
        sPEAKERLabel.Text = "SPEAKER"
        '
        'cDROMLabel
        '
        cDROMLabel.AutoSize = True
        cDROMLabel.Location = New System.Drawing.Point(534, 174)
        cDROMLabel.Name = "cDROMLabel"
        cDROMLabel.Size = New System.Drawing.Size(47, 13)
        cDROMLabel.TabIndex = 83
        cDROMLabel.Text = "CDROM"
        '
        'cDRWLabel
        '
        cDRWLabel.AutoSize = True
        cDRWLabel.Location = New System.Drawing.Point(218, 18)
        cDRWLabel.Name = "cDRWLabel"
        cDRWLabel.Size = New System.Drawing.Size(41, 13)
        cDRWLabel.TabIndex = 85
        cDRWLabel.Text = "CDRW"
        '
        'dVDROMLabel
        '
        dVDROMLabel.AutoSize = True
        dVDROMLabel.Location = New System.Drawing.Point(218, 44)
        dVDROMLabel.Name = "dVDROMLabel"
        dVDROMLabel.Size = New System.Drawing.Size(55, 13)
        dVDROMLabel.TabIndex = 87
        dVDROMLabel.Text = "DVDROM"
        '
        'dVDRWLabel
        '
        dVDRWLabel.AutoSize = True
        dVDRWLabel.Location = New System.Drawing.Point(218, 71)
        dVDRWLabel.Name = "dVDRWLabel"
        dVDRWLabel.Size = New System.Drawing.Size(49, 13)
        dVDRWLabel.TabIndex = 89
        dVDRWLabel.Text = "DVDRW"
        '
        'otherLabel
        '
        otherLabel.AutoSize = True
        otherLabel.Location = New System.Drawing.Point(536, 202)
        otherLabel.Name = "otherLabel"
        otherLabel.Size = New System.Drawing.Size(49, 13)
        otherLabel.TabIndex = 92
        otherLabel.Text = "توضیحات"
        '
        'garrantyLabel
        '
        garrantyLabel.AutoSize = True
        garrantyLabel.Location = New System.Drawing.Point(829, 125)
        garrantyLabel.Name = "garrantyLabel"
        garrantyLabel.Size = New System.Drawing.Size(73, 13)
        garrantyLabel.TabIndex = 94
        garrantyLabel.Text = "گارانتی کننده"
        '
        'dateGarrantyLabel
        '
        dateGarrantyLabel.AutoSize = True
        dateGarrantyLabel.Location = New System.Drawing.Point(826, 150)
        dateGarrantyLabel.Name = "dateGarrantyLabel"
        dateGarrantyLabel.Size = New System.Drawing.Size(72, 13)
        dateGarrantyLabel.TabIndex = 96
        dateGarrantyLabel.Text = "تاریخ گارانتی"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(12, 225)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 104
        Me.btnExit.Text = "خروج"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(93, 225)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(75, 23)
        Me.btnsave.TabIndex = 103
        Me.btnsave.Text = "ثبت"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'dataGridView1
        '
        Me.dataGridView1.AllowUserToAddRows = False
        Me.dataGridView1.AutoGenerateColumns = False
        Me.dataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdCaseDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.IdChapterDataGridViewTextBoxColumn, Me.IdRoomDataGridViewTextBoxColumn, Me.CodeAmvalDataGridViewTextBoxColumn, Me.MBDataGridViewTextBoxColumn, Me.CPUDataGridViewTextBoxColumn, Me.HDDDataGridViewTextBoxColumn, Me.RAMDataGridViewTextBoxColumn, Me.FDDDataGridViewTextBoxColumn, Me.VGADataGridViewTextBoxColumn, Me.MONITORDataGridViewTextBoxColumn, Me.POWERDataGridViewTextBoxColumn, Me.MOUSEDataGridViewTextBoxColumn, Me.SOUNDDataGridViewTextBoxColumn, Me.SPEAKERDataGridViewTextBoxColumn, Me.CDROMDataGridViewTextBoxColumn, Me.CDRWDataGridViewTextBoxColumn, Me.DVDROMDataGridViewTextBoxColumn, Me.DVDRWDataGridViewTextBoxColumn, Me.COMBODataGridViewTextBoxColumn, Me.GarrantyDataGridViewTextBoxColumn, Me.DateGarrantyDataGridViewTextBoxColumn, Me.OtherDataGridViewTextBoxColumn})
        Me.dataGridView1.DataSource = Me.CaseBindingSource
        Me.dataGridView1.Location = New System.Drawing.Point(12, 256)
        Me.dataGridView1.Name = "dataGridView1"
        Me.dataGridView1.Size = New System.Drawing.Size(878, 274)
        Me.dataGridView1.TabIndex = 102
        '
        'CaseBindingSource
        '
        Me.CaseBindingSource.DataMember = "Case"
        Me.CaseBindingSource.DataSource = Me.Database1DataSet
        '
        'Database1DataSet
        '
        Me.Database1DataSet.DataSetName = "Database1DataSet"
        Me.Database1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbRoom
        '
        Me.cmbRoom.DataSource = Me.RoomBindingSource
        Me.cmbRoom.DisplayMember = "name"
        Me.cmbRoom.FormattingEnabled = True
        Me.cmbRoom.Location = New System.Drawing.Point(624, 68)
        Me.cmbRoom.Name = "cmbRoom"
        Me.cmbRoom.Size = New System.Drawing.Size(200, 21)
        Me.cmbRoom.TabIndex = 100
        Me.cmbRoom.ValueMember = "idRoom"
        '
        'RoomBindingSource
        '
        Me.RoomBindingSource.DataMember = "Room"
        Me.RoomBindingSource.DataSource = Me.Database1DataSet
        '
        'cmbChapter
        '
        Me.cmbChapter.DataSource = Me.ChapterBindingSource
        Me.cmbChapter.DisplayMember = "nameChapter"
        Me.cmbChapter.FormattingEnabled = True
        Me.cmbChapter.Location = New System.Drawing.Point(624, 41)
        Me.cmbChapter.Name = "cmbChapter"
        Me.cmbChapter.Size = New System.Drawing.Size(200, 21)
        Me.cmbChapter.TabIndex = 99
        Me.cmbChapter.ValueMember = "idChapter"
        '
        'ChapterBindingSource
        '
        Me.ChapterBindingSource.DataMember = "Chapter"
        Me.ChapterBindingSource.DataSource = Me.Database1DataSet
        '
        'nameTextBox
        '
        Me.nameTextBox.Location = New System.Drawing.Point(624, 15)
        Me.nameTextBox.Name = "nameTextBox"
        Me.nameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.nameTextBox.TabIndex = 57
        '
        'codeAmvalTextBox
        '
        Me.codeAmvalTextBox.Location = New System.Drawing.Point(624, 95)
        Me.codeAmvalTextBox.Name = "codeAmvalTextBox"
        Me.codeAmvalTextBox.Size = New System.Drawing.Size(200, 20)
        Me.codeAmvalTextBox.TabIndex = 60
        '
        'mBTextBox
        '
        Me.mBTextBox.Location = New System.Drawing.Point(624, 173)
        Me.mBTextBox.Name = "mBTextBox"
        Me.mBTextBox.Size = New System.Drawing.Size(200, 20)
        Me.mBTextBox.TabIndex = 62
        '
        'cPUTextBox
        '
        Me.cPUTextBox.Location = New System.Drawing.Point(12, 171)
        Me.cPUTextBox.Name = "cPUTextBox"
        Me.cPUTextBox.Size = New System.Drawing.Size(200, 20)
        Me.cPUTextBox.TabIndex = 64
        '
        'hDDTextBox
        '
        Me.hDDTextBox.Location = New System.Drawing.Point(624, 199)
        Me.hDDTextBox.Name = "hDDTextBox"
        Me.hDDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.hDDTextBox.TabIndex = 66
        '
        'rAMTextBox
        '
        Me.rAMTextBox.Location = New System.Drawing.Point(12, 121)
        Me.rAMTextBox.Name = "rAMTextBox"
        Me.rAMTextBox.Size = New System.Drawing.Size(200, 20)
        Me.rAMTextBox.TabIndex = 68
        '
        'fDDTextBox
        '
        Me.fDDTextBox.Location = New System.Drawing.Point(12, 145)
        Me.fDDTextBox.Name = "fDDTextBox"
        Me.fDDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.fDDTextBox.TabIndex = 70
        '
        'vGATextBox
        '
        Me.vGATextBox.Location = New System.Drawing.Point(330, 15)
        Me.vGATextBox.Name = "vGATextBox"
        Me.vGATextBox.Size = New System.Drawing.Size(200, 20)
        Me.vGATextBox.TabIndex = 72
        '
        'mONITORTextBox
        '
        Me.mONITORTextBox.Location = New System.Drawing.Point(330, 41)
        Me.mONITORTextBox.Name = "mONITORTextBox"
        Me.mONITORTextBox.Size = New System.Drawing.Size(200, 20)
        Me.mONITORTextBox.TabIndex = 74
        '
        'pOWERTextBox
        '
        Me.pOWERTextBox.Location = New System.Drawing.Point(330, 67)
        Me.pOWERTextBox.Name = "pOWERTextBox"
        Me.pOWERTextBox.Size = New System.Drawing.Size(200, 20)
        Me.pOWERTextBox.TabIndex = 76
        '
        'mOUSETextBox
        '
        Me.mOUSETextBox.Location = New System.Drawing.Point(330, 93)
        Me.mOUSETextBox.Name = "mOUSETextBox"
        Me.mOUSETextBox.Size = New System.Drawing.Size(200, 20)
        Me.mOUSETextBox.TabIndex = 78
        '
        'sOUNDTextBox
        '
        Me.sOUNDTextBox.Location = New System.Drawing.Point(330, 119)
        Me.sOUNDTextBox.Name = "sOUNDTextBox"
        Me.sOUNDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.sOUNDTextBox.TabIndex = 80
        '
        'sPEAKERTextBox
        '
        Me.sPEAKERTextBox.Location = New System.Drawing.Point(330, 145)
        Me.sPEAKERTextBox.Name = "sPEAKERTextBox"
        Me.sPEAKERTextBox.Size = New System.Drawing.Size(200, 20)
        Me.sPEAKERTextBox.TabIndex = 82
        '
        'cDROMTextBox
        '
        Me.cDROMTextBox.Location = New System.Drawing.Point(330, 171)
        Me.cDROMTextBox.Name = "cDROMTextBox"
        Me.cDROMTextBox.Size = New System.Drawing.Size(200, 20)
        Me.cDROMTextBox.TabIndex = 84
        '
        'cDRWTextBox
        '
        Me.cDRWTextBox.Location = New System.Drawing.Point(12, 15)
        Me.cDRWTextBox.Name = "cDRWTextBox"
        Me.cDRWTextBox.Size = New System.Drawing.Size(200, 20)
        Me.cDRWTextBox.TabIndex = 86
        '
        'dVDROMTextBox
        '
        Me.dVDROMTextBox.Location = New System.Drawing.Point(12, 41)
        Me.dVDROMTextBox.Name = "dVDROMTextBox"
        Me.dVDROMTextBox.Size = New System.Drawing.Size(200, 20)
        Me.dVDROMTextBox.TabIndex = 88
        '
        'dVDRWTextBox
        '
        Me.dVDRWTextBox.Location = New System.Drawing.Point(12, 68)
        Me.dVDRWTextBox.Name = "dVDRWTextBox"
        Me.dVDRWTextBox.Size = New System.Drawing.Size(200, 20)
        Me.dVDRWTextBox.TabIndex = 90
        '
        'cOMBOTextBox
        '
        Me.cOMBOTextBox.Location = New System.Drawing.Point(12, 95)
        Me.cOMBOTextBox.Name = "cOMBOTextBox"
        Me.cOMBOTextBox.Size = New System.Drawing.Size(200, 20)
        Me.cOMBOTextBox.TabIndex = 91
        '
        'otherTextBox
        '
        Me.otherTextBox.Location = New System.Drawing.Point(12, 199)
        Me.otherTextBox.Multiline = True
        Me.otherTextBox.Name = "otherTextBox"
        Me.otherTextBox.Size = New System.Drawing.Size(518, 20)
        Me.otherTextBox.TabIndex = 93
        '
        'garrantyTextBox
        '
        Me.garrantyTextBox.Location = New System.Drawing.Point(624, 121)
        Me.garrantyTextBox.Name = "garrantyTextBox"
        Me.garrantyTextBox.Size = New System.Drawing.Size(200, 20)
        Me.garrantyTextBox.TabIndex = 95
        '
        'dateGarrantyTextBox
        '
        Me.dateGarrantyTextBox.Location = New System.Drawing.Point(624, 147)
        Me.dateGarrantyTextBox.Name = "dateGarrantyTextBox"
        Me.dateGarrantyTextBox.Size = New System.Drawing.Size(200, 20)
        Me.dateGarrantyTextBox.TabIndex = 97
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(12, 536)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 106
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(93, 536)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 105
        Me.btnEdit.Text = "ویرایش"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'CaseTableAdapter
        '
        Me.CaseTableAdapter.ClearBeforeFill = True
        '
        'ChapterTableAdapter
        '
        Me.ChapterTableAdapter.ClearBeforeFill = True
        '
        'RoomTableAdapter
        '
        Me.RoomTableAdapter.ClearBeforeFill = True
        '
        'IdCaseDataGridViewTextBoxColumn
        '
        Me.IdCaseDataGridViewTextBoxColumn.DataPropertyName = "idCase"
        Me.IdCaseDataGridViewTextBoxColumn.HeaderText = "کد سیستم"
        Me.IdCaseDataGridViewTextBoxColumn.Name = "IdCaseDataGridViewTextBoxColumn"
        Me.IdCaseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "نام"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'IdChapterDataGridViewTextBoxColumn
        '
        Me.IdChapterDataGridViewTextBoxColumn.DataPropertyName = "idChapter"
        Me.IdChapterDataGridViewTextBoxColumn.HeaderText = "کد شعبه"
        Me.IdChapterDataGridViewTextBoxColumn.Name = "IdChapterDataGridViewTextBoxColumn"
        '
        'IdRoomDataGridViewTextBoxColumn
        '
        Me.IdRoomDataGridViewTextBoxColumn.DataPropertyName = "idRoom"
        Me.IdRoomDataGridViewTextBoxColumn.HeaderText = "کد محل استقرار"
        Me.IdRoomDataGridViewTextBoxColumn.Name = "IdRoomDataGridViewTextBoxColumn"
        '
        'CodeAmvalDataGridViewTextBoxColumn
        '
        Me.CodeAmvalDataGridViewTextBoxColumn.DataPropertyName = "codeAmval"
        Me.CodeAmvalDataGridViewTextBoxColumn.HeaderText = "شماره اموال"
        Me.CodeAmvalDataGridViewTextBoxColumn.Name = "CodeAmvalDataGridViewTextBoxColumn"
        '
        'MBDataGridViewTextBoxColumn
        '
        Me.MBDataGridViewTextBoxColumn.DataPropertyName = "MB"
        Me.MBDataGridViewTextBoxColumn.HeaderText = "MB"
        Me.MBDataGridViewTextBoxColumn.Name = "MBDataGridViewTextBoxColumn"
        '
        'CPUDataGridViewTextBoxColumn
        '
        Me.CPUDataGridViewTextBoxColumn.DataPropertyName = "CPU"
        Me.CPUDataGridViewTextBoxColumn.HeaderText = "CPU"
        Me.CPUDataGridViewTextBoxColumn.Name = "CPUDataGridViewTextBoxColumn"
        '
        'HDDDataGridViewTextBoxColumn
        '
        Me.HDDDataGridViewTextBoxColumn.DataPropertyName = "HDD"
        Me.HDDDataGridViewTextBoxColumn.HeaderText = "HDD"
        Me.HDDDataGridViewTextBoxColumn.Name = "HDDDataGridViewTextBoxColumn"
        '
        'RAMDataGridViewTextBoxColumn
        '
        Me.RAMDataGridViewTextBoxColumn.DataPropertyName = "RAM"
        Me.RAMDataGridViewTextBoxColumn.HeaderText = "RAM"
        Me.RAMDataGridViewTextBoxColumn.Name = "RAMDataGridViewTextBoxColumn"
        '
        'FDDDataGridViewTextBoxColumn
        '
        Me.FDDDataGridViewTextBoxColumn.DataPropertyName = "FDD"
        Me.FDDDataGridViewTextBoxColumn.HeaderText = "FDD"
        Me.FDDDataGridViewTextBoxColumn.Name = "FDDDataGridViewTextBoxColumn"
        '
        'VGADataGridViewTextBoxColumn
        '
        Me.VGADataGridViewTextBoxColumn.DataPropertyName = "VGA"
        Me.VGADataGridViewTextBoxColumn.HeaderText = "VGA"
        Me.VGADataGridViewTextBoxColumn.Name = "VGADataGridViewTextBoxColumn"
        '
        'MONITORDataGridViewTextBoxColumn
        '
        Me.MONITORDataGridViewTextBoxColumn.DataPropertyName = "MONITOR"
        Me.MONITORDataGridViewTextBoxColumn.HeaderText = "MONITOR"
        Me.MONITORDataGridViewTextBoxColumn.Name = "MONITORDataGridViewTextBoxColumn"
        '
        'POWERDataGridViewTextBoxColumn
        '
        Me.POWERDataGridViewTextBoxColumn.DataPropertyName = "POWER"
        Me.POWERDataGridViewTextBoxColumn.HeaderText = "POWER"
        Me.POWERDataGridViewTextBoxColumn.Name = "POWERDataGridViewTextBoxColumn"
        '
        'MOUSEDataGridViewTextBoxColumn
        '
        Me.MOUSEDataGridViewTextBoxColumn.DataPropertyName = "MOUSE"
        Me.MOUSEDataGridViewTextBoxColumn.HeaderText = "MOUSE"
        Me.MOUSEDataGridViewTextBoxColumn.Name = "MOUSEDataGridViewTextBoxColumn"
        '
        'SOUNDDataGridViewTextBoxColumn
        '
        Me.SOUNDDataGridViewTextBoxColumn.DataPropertyName = "SOUND"
        Me.SOUNDDataGridViewTextBoxColumn.HeaderText = "SOUND"
        Me.SOUNDDataGridViewTextBoxColumn.Name = "SOUNDDataGridViewTextBoxColumn"
        '
        'SPEAKERDataGridViewTextBoxColumn
        '
        Me.SPEAKERDataGridViewTextBoxColumn.DataPropertyName = "SPEAKER"
        Me.SPEAKERDataGridViewTextBoxColumn.HeaderText = "SPEAKER"
        Me.SPEAKERDataGridViewTextBoxColumn.Name = "SPEAKERDataGridViewTextBoxColumn"
        '
        'CDROMDataGridViewTextBoxColumn
        '
        Me.CDROMDataGridViewTextBoxColumn.DataPropertyName = "CDROM"
        Me.CDROMDataGridViewTextBoxColumn.HeaderText = "CDROM"
        Me.CDROMDataGridViewTextBoxColumn.Name = "CDROMDataGridViewTextBoxColumn"
        '
        'CDRWDataGridViewTextBoxColumn
        '
        Me.CDRWDataGridViewTextBoxColumn.DataPropertyName = "CDRW"
        Me.CDRWDataGridViewTextBoxColumn.HeaderText = "CDRW"
        Me.CDRWDataGridViewTextBoxColumn.Name = "CDRWDataGridViewTextBoxColumn"
        '
        'DVDROMDataGridViewTextBoxColumn
        '
        Me.DVDROMDataGridViewTextBoxColumn.DataPropertyName = "DVDROM"
        Me.DVDROMDataGridViewTextBoxColumn.HeaderText = "DVDROM"
        Me.DVDROMDataGridViewTextBoxColumn.Name = "DVDROMDataGridViewTextBoxColumn"
        '
        'DVDRWDataGridViewTextBoxColumn
        '
        Me.DVDRWDataGridViewTextBoxColumn.DataPropertyName = "DVDRW"
        Me.DVDRWDataGridViewTextBoxColumn.HeaderText = "DVDRW"
        Me.DVDRWDataGridViewTextBoxColumn.Name = "DVDRWDataGridViewTextBoxColumn"
        '
        'COMBODataGridViewTextBoxColumn
        '
        Me.COMBODataGridViewTextBoxColumn.DataPropertyName = "COMBO"
        Me.COMBODataGridViewTextBoxColumn.HeaderText = "COMBO"
        Me.COMBODataGridViewTextBoxColumn.Name = "COMBODataGridViewTextBoxColumn"
        '
        'GarrantyDataGridViewTextBoxColumn
        '
        Me.GarrantyDataGridViewTextBoxColumn.DataPropertyName = "Garranty"
        Me.GarrantyDataGridViewTextBoxColumn.HeaderText = "گارانتی"
        Me.GarrantyDataGridViewTextBoxColumn.Name = "GarrantyDataGridViewTextBoxColumn"
        '
        'DateGarrantyDataGridViewTextBoxColumn
        '
        Me.DateGarrantyDataGridViewTextBoxColumn.DataPropertyName = "dateGarranty"
        Me.DateGarrantyDataGridViewTextBoxColumn.HeaderText = "تاریخ گارانتی"
        Me.DateGarrantyDataGridViewTextBoxColumn.Name = "DateGarrantyDataGridViewTextBoxColumn"
        '
        'OtherDataGridViewTextBoxColumn
        '
        Me.OtherDataGridViewTextBoxColumn.DataPropertyName = "other"
        Me.OtherDataGridViewTextBoxColumn.HeaderText = "توضیحات"
        Me.OtherDataGridViewTextBoxColumn.Name = "OtherDataGridViewTextBoxColumn"
        '
        'Case2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(919, 575)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.dataGridView1)
        Me.Controls.Add(label2)
        Me.Controls.Add(Me.cmbRoom)
        Me.Controls.Add(Me.cmbChapter)
        Me.Controls.Add(label1)
        Me.Controls.Add(nameLabel)
        Me.Controls.Add(Me.nameTextBox)
        Me.Controls.Add(idRoomLabel)
        Me.Controls.Add(codeAmvalLabel)
        Me.Controls.Add(Me.codeAmvalTextBox)
        Me.Controls.Add(mBLabel)
        Me.Controls.Add(Me.mBTextBox)
        Me.Controls.Add(cPULabel)
        Me.Controls.Add(Me.cPUTextBox)
        Me.Controls.Add(hDDLabel)
        Me.Controls.Add(Me.hDDTextBox)
        Me.Controls.Add(rAMLabel)
        Me.Controls.Add(Me.rAMTextBox)
        Me.Controls.Add(fDDLabel)
        Me.Controls.Add(Me.fDDTextBox)
        Me.Controls.Add(vGALabel)
        Me.Controls.Add(Me.vGATextBox)
        Me.Controls.Add(mONITORLabel)
        Me.Controls.Add(Me.mONITORTextBox)
        Me.Controls.Add(pOWERLabel)
        Me.Controls.Add(Me.pOWERTextBox)
        Me.Controls.Add(mOUSELabel)
        Me.Controls.Add(Me.mOUSETextBox)
        Me.Controls.Add(sOUNDLabel)
        Me.Controls.Add(Me.sOUNDTextBox)
        Me.Controls.Add(sPEAKERLabel)
        Me.Controls.Add(Me.sPEAKERTextBox)
        Me.Controls.Add(cDROMLabel)
        Me.Controls.Add(Me.cDROMTextBox)
        Me.Controls.Add(cDRWLabel)
        Me.Controls.Add(Me.cDRWTextBox)
        Me.Controls.Add(dVDROMLabel)
        Me.Controls.Add(Me.dVDROMTextBox)
        Me.Controls.Add(dVDRWLabel)
        Me.Controls.Add(Me.dVDRWTextBox)
        Me.Controls.Add(Me.cOMBOTextBox)
        Me.Controls.Add(otherLabel)
        Me.Controls.Add(Me.otherTextBox)
        Me.Controls.Add(garrantyLabel)
        Me.Controls.Add(Me.garrantyTextBox)
        Me.Controls.Add(dateGarrantyLabel)
        Me.Controls.Add(Me.dateGarrantyTextBox)
        Me.Name = "Case2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "مشخصات کیس"
        CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoomBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChapterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents btnExit As System.Windows.Forms.Button
    Private WithEvents btnsave As System.Windows.Forms.Button
    Private WithEvents dataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents cmbRoom As System.Windows.Forms.ComboBox
    Private WithEvents cmbChapter As System.Windows.Forms.ComboBox
    Private WithEvents nameTextBox As System.Windows.Forms.TextBox
    Private WithEvents codeAmvalTextBox As System.Windows.Forms.TextBox
    Private WithEvents mBTextBox As System.Windows.Forms.TextBox
    Private WithEvents cPUTextBox As System.Windows.Forms.TextBox
    Private WithEvents hDDTextBox As System.Windows.Forms.TextBox
    Private WithEvents rAMTextBox As System.Windows.Forms.TextBox
    Private WithEvents fDDTextBox As System.Windows.Forms.TextBox
    Private WithEvents vGATextBox As System.Windows.Forms.TextBox
    Private WithEvents mONITORTextBox As System.Windows.Forms.TextBox
    Private WithEvents pOWERTextBox As System.Windows.Forms.TextBox
    Private WithEvents mOUSETextBox As System.Windows.Forms.TextBox
    Private WithEvents sOUNDTextBox As System.Windows.Forms.TextBox
    Private WithEvents sPEAKERTextBox As System.Windows.Forms.TextBox
    Private WithEvents cDROMTextBox As System.Windows.Forms.TextBox
    Private WithEvents cDRWTextBox As System.Windows.Forms.TextBox
    Private WithEvents dVDROMTextBox As System.Windows.Forms.TextBox
    Private WithEvents dVDRWTextBox As System.Windows.Forms.TextBox
    Private WithEvents cOMBOTextBox As System.Windows.Forms.TextBox
    Private WithEvents otherTextBox As System.Windows.Forms.TextBox
    Private WithEvents garrantyTextBox As System.Windows.Forms.TextBox
    Private WithEvents dateGarrantyTextBox As System.Windows.Forms.TextBox
    Private WithEvents btnDelete As System.Windows.Forms.Button
    Private WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents Database1DataSet As BimeVB.Database1DataSet
    Friend WithEvents CaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CaseTableAdapter As BimeVB.Database1DataSetTableAdapters.CaseTableAdapter
    Friend WithEvents ChapterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChapterTableAdapter As BimeVB.Database1DataSetTableAdapters.ChapterTableAdapter
    Friend WithEvents RoomBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RoomTableAdapter As BimeVB.Database1DataSetTableAdapters.RoomTableAdapter
    Friend WithEvents IdCaseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdChapterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdRoomDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeAmvalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CPUDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HDDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RAMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FDDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VGADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MONITORDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents POWERDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MOUSEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SOUNDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPEAKERDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CDROMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CDRWDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DVDROMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DVDRWDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COMBODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GarrantyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateGarrantyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OtherDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
