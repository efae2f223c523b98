<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ثبتاطلاعاتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.شعبهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.متعلقاتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ادارهمحلاستقرارسیستمToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.تجهیزاتشبکهوبرقاضطراریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.مشخصاتکیسToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.پرسنلToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.نوعکاربرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.مشخصاتپرسنلToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.گزارشاتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.گزارشاتبهتفکیکشعبهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.گزارشاتکاربریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.گزارشاتاداریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.گزارشاتاستانیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ثبتاطلاعاتToolStripMenuItem, Me.پرسنلToolStripMenuItem, Me.گزارشاتToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(523, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ثبتاطلاعاتToolStripMenuItem
        '
        Me.ثبتاطلاعاتToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.شعبهToolStripMenuItem, Me.متعلقاتToolStripMenuItem, Me.ادارهمحلاستقرارسیستمToolStripMenuItem, Me.تجهیزاتشبکهوبرقاضطراریToolStripMenuItem, Me.مشخصاتکیسToolStripMenuItem})
        Me.ثبتاطلاعاتToolStripMenuItem.Name = "ثبتاطلاعاتToolStripMenuItem"
        Me.ثبتاطلاعاتToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.ثبتاطلاعاتToolStripMenuItem.Text = "ثبت اطلاعات"
        '
        'شعبهToolStripMenuItem
        '
        Me.شعبهToolStripMenuItem.Name = "شعبهToolStripMenuItem"
        Me.شعبهToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.شعبهToolStripMenuItem.Text = "شعبه"
        '
        'متعلقاتToolStripMenuItem
        '
        Me.متعلقاتToolStripMenuItem.Name = "متعلقاتToolStripMenuItem"
        Me.متعلقاتToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.متعلقاتToolStripMenuItem.Text = "متعلقات"
        '
        'ادارهمحلاستقرارسیستمToolStripMenuItem
        '
        Me.ادارهمحلاستقرارسیستمToolStripMenuItem.Name = "ادارهمحلاستقرارسیستمToolStripMenuItem"
        Me.ادارهمحلاستقرارسیستمToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.ادارهمحلاستقرارسیستمToolStripMenuItem.Text = "اداره(محل استقرار سیستم) "
        '
        'تجهیزاتشبکهوبرقاضطراریToolStripMenuItem
        '
        Me.تجهیزاتشبکهوبرقاضطراریToolStripMenuItem.Name = "تجهیزاتشبکهوبرقاضطراریToolStripMenuItem"
        Me.تجهیزاتشبکهوبرقاضطراریToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.تجهیزاتشبکهوبرقاضطراریToolStripMenuItem.Text = "تجهیزات شبکه و برق اضطراری"
        '
        'مشخصاتکیسToolStripMenuItem
        '
        Me.مشخصاتکیسToolStripMenuItem.Name = "مشخصاتکیسToolStripMenuItem"
        Me.مشخصاتکیسToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.مشخصاتکیسToolStripMenuItem.Text = "مشخصات کیس"
        '
        'پرسنلToolStripMenuItem
        '
        Me.پرسنلToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.نوعکاربرToolStripMenuItem, Me.مشخصاتپرسنلToolStripMenuItem})
        Me.پرسنلToolStripMenuItem.Name = "پرسنلToolStripMenuItem"
        Me.پرسنلToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.پرسنلToolStripMenuItem.Text = "پرسنل"
        '
        'نوعکاربرToolStripMenuItem
        '
        Me.نوعکاربرToolStripMenuItem.Name = "نوعکاربرToolStripMenuItem"
        Me.نوعکاربرToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.نوعکاربرToolStripMenuItem.Text = "نوع کاربر"
        '
        'مشخصاتپرسنلToolStripMenuItem
        '
        Me.مشخصاتپرسنلToolStripMenuItem.Name = "مشخصاتپرسنلToolStripMenuItem"
        Me.مشخصاتپرسنلToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.مشخصاتپرسنلToolStripMenuItem.Text = "مشخصات پرسنل"
        '
        'گزارشاتToolStripMenuItem
        '
        Me.گزارشاتToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.گزارشاتبهتفکیکشعبهToolStripMenuItem, Me.گزارشاتکاربریToolStripMenuItem, Me.گزارشاتاداریToolStripMenuItem, Me.گزارشاتاستانیToolStripMenuItem})
        Me.گزارشاتToolStripMenuItem.Name = "گزارشاتToolStripMenuItem"
        Me.گزارشاتToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.گزارشاتToolStripMenuItem.Text = "گزارشات"
        '
        'گزارشاتبهتفکیکشعبهToolStripMenuItem
        '
        Me.گزارشاتبهتفکیکشعبهToolStripMenuItem.Name = "گزارشاتبهتفکیکشعبهToolStripMenuItem"
        Me.گزارشاتبهتفکیکشعبهToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.گزارشاتبهتفکیکشعبهToolStripMenuItem.Text = "گزارشات به تفکیک شعبه"
        '
        'گزارشاتکاربریToolStripMenuItem
        '
        Me.گزارشاتکاربریToolStripMenuItem.Name = "گزارشاتکاربریToolStripMenuItem"
        Me.گزارشاتکاربریToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.گزارشاتکاربریToolStripMenuItem.Text = "گزارشات کاربری"
        '
        'گزارشاتاداریToolStripMenuItem
        '
        Me.گزارشاتاداریToolStripMenuItem.Name = "گزارشاتاداریToolStripMenuItem"
        Me.گزارشاتاداریToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.گزارشاتاداریToolStripMenuItem.Text = "گزارشات اداری"
        '
        'گزارشاتاستانیToolStripMenuItem
        '
        Me.گزارشاتاستانیToolStripMenuItem.Name = "گزارشاتاستانیToolStripMenuItem"
        Me.گزارشاتاستانیToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.گزارشاتاستانیToolStripMenuItem.Text = "گزارشات استانی"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(523, 305)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "صفحه اصلی"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ثبتاطلاعاتToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents شعبهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents متعلقاتToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ادارهمحلاستقرارسیستمToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تجهیزاتشبکهوبرقاضطراریToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents مشخصاتکیسToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents پرسنلToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents نوعکاربرToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents مشخصاتپرسنلToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents گزارشاتToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents گزارشاتبهتفکیکشعبهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents گزارشاتکاربریToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents گزارشاتاداریToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents گزارشاتاستانیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
