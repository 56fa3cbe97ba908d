<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSearch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSearch))
        Me.DGVS = New System.Windows.Forms.DataGridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbMonth = New System.Windows.Forms.ComboBox()
        Me.cmbGroup = New System.Windows.Forms.ComboBox()
        Me.BtnRefr = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.BtnEnd = New System.Windows.Forms.Button()
        Me.BtnSearch = New System.Windows.Forms.Button()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.cmbSearch = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BtnReportInGridview = New System.Windows.Forms.Button()
        Me.BtnAllReport = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.BtnProgramming = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Btnword = New System.Windows.Forms.Button()
        Me.BtnExcel = New System.Windows.Forms.Button()
        CType(Me.DGVS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGVS
        '
        Me.DGVS.AllowUserToAddRows = False
        Me.DGVS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGVS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVS.Location = New System.Drawing.Point(12, 12)
        Me.DGVS.Name = "DGVS"
        Me.DGVS.Size = New System.Drawing.Size(939, 401)
        Me.DGVS.TabIndex = 0
        Me.DGVS.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.cmbMonth)
        Me.GroupBox1.Controls.Add(Me.cmbGroup)
        Me.GroupBox1.Controls.Add(Me.BtnRefr)
        Me.GroupBox1.Controls.Add(Me.BtnEnd)
        Me.GroupBox1.Controls.Add(Me.BtnSearch)
        Me.GroupBox1.Controls.Add(Me.txtSearch)
        Me.GroupBox1.Controls.Add(Me.cmbSearch)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(164, 419)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(787, 84)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "جستجو"
        '
        'cmbMonth
        '
        Me.cmbMonth.FormattingEnabled = True
        Me.cmbMonth.Items.AddRange(New Object() {"فر وردین", "اردیبهشت", "خرداد", "تیر ", "مرداد", "شهریور", "مهر", "آبان", "آذر", "دی", "بهمن", "اسفند"})
        Me.cmbMonth.Location = New System.Drawing.Point(508, 45)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Size = New System.Drawing.Size(144, 24)
        Me.cmbMonth.TabIndex = 1
        Me.cmbMonth.Visible = False
        '
        'cmbGroup
        '
        Me.cmbGroup.FormattingEnabled = True
        Me.cmbGroup.Items.AddRange(New Object() {"خانگی ", "صنعتی", "نیمه صنعتی"})
        Me.cmbGroup.Location = New System.Drawing.Point(508, 45)
        Me.cmbGroup.Name = "cmbGroup"
        Me.cmbGroup.Size = New System.Drawing.Size(144, 24)
        Me.cmbGroup.TabIndex = 1
        Me.cmbGroup.Visible = False
        '
        'BtnRefr
        '
        Me.BtnRefr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnRefr.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnRefr.ImageKey = "refresh.png"
        Me.BtnRefr.ImageList = Me.ImageList1
        Me.BtnRefr.Location = New System.Drawing.Point(167, 22)
        Me.BtnRefr.Name = "BtnRefr"
        Me.BtnRefr.Size = New System.Drawing.Size(150, 43)
        Me.BtnRefr.TabIndex = 3
        Me.BtnRefr.Text = "بازسازی اطلاعات"
        Me.BtnRefr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnRefr.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "search.png")
        Me.ImageList1.Images.SetKeyName(1, "refresh.png")
        Me.ImageList1.Images.SetKeyName(2, "back.png")
        Me.ImageList1.Images.SetKeyName(3, "wi0054-32.png")
        Me.ImageList1.Images.SetKeyName(4, "db.ico")
        '
        'BtnEnd
        '
        Me.BtnEnd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEnd.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnEnd.ImageKey = "back.png"
        Me.BtnEnd.ImageList = Me.ImageList1
        Me.BtnEnd.Location = New System.Drawing.Point(11, 22)
        Me.BtnEnd.Name = "BtnEnd"
        Me.BtnEnd.Size = New System.Drawing.Size(150, 43)
        Me.BtnEnd.TabIndex = 4
        Me.BtnEnd.Text = "برگشت"
        Me.BtnEnd.UseVisualStyleBackColor = True
        '
        'BtnSearch
        '
        Me.BtnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSearch.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnSearch.ImageIndex = 0
        Me.BtnSearch.ImageList = Me.ImageList1
        Me.BtnSearch.Location = New System.Drawing.Point(323, 22)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(150, 43)
        Me.BtnSearch.TabIndex = 2
        Me.BtnSearch.Text = "جستجو"
        Me.BtnSearch.UseVisualStyleBackColor = True
        '
        'txtSearch
        '
        Me.txtSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearch.Location = New System.Drawing.Point(508, 46)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(144, 23)
        Me.txtSearch.TabIndex = 1
        '
        'cmbSearch
        '
        Me.cmbSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSearch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSearch.FormattingEnabled = True
        Me.cmbSearch.Items.AddRange(New Object() {"شماره فاکتور", "نام مشتری", "شهر", "مسئول پیگیری", "مسئول نصب", "ماه ارسال سفارش", "گروه", "آدرس", "تـلفن همراه", "تـلفن ثابت", "تاریخ", "دیگر"})
        Me.cmbSearch.Location = New System.Drawing.Point(508, 16)
        Me.cmbSearch.Name = "cmbSearch"
        Me.cmbSearch.Size = New System.Drawing.Size(144, 24)
        Me.cmbSearch.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(658, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "عبارت مورد جستجو"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(670, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "جستجو بر اساس"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.BtnReportInGridview)
        Me.GroupBox2.Controls.Add(Me.BtnAllReport)
        Me.GroupBox2.Location = New System.Drawing.Point(471, 509)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(480, 77)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "گزارش گیری"
        '
        'BtnReportInGridview
        '
        Me.BtnReportInGridview.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnReportInGridview.ImageIndex = 3
        Me.BtnReportInGridview.ImageList = Me.ImageList1
        Me.BtnReportInGridview.Location = New System.Drawing.Point(6, 22)
        Me.BtnReportInGridview.Name = "BtnReportInGridview"
        Me.BtnReportInGridview.Size = New System.Drawing.Size(232, 41)
        Me.BtnReportInGridview.TabIndex = 3
        Me.BtnReportInGridview.Text = "گزارشگیری از جدول داده"
        Me.BtnReportInGridview.UseVisualStyleBackColor = True
        '
        'BtnAllReport
        '
        Me.BtnAllReport.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnAllReport.ImageIndex = 3
        Me.BtnAllReport.ImageList = Me.ImageList1
        Me.BtnAllReport.Location = New System.Drawing.Point(244, 22)
        Me.BtnAllReport.Name = "BtnAllReport"
        Me.BtnAllReport.Size = New System.Drawing.Size(230, 41)
        Me.BtnAllReport.TabIndex = 2
        Me.BtnAllReport.Text = "گزارشگیری همه اطلاعات"
        Me.BtnAllReport.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.BtnProgramming)
        Me.GroupBox3.Location = New System.Drawing.Point(164, 509)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(301, 77)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "برنامه نویسی"
        '
        'BtnProgramming
        '
        Me.BtnProgramming.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnProgramming.ImageKey = "db.ico"
        Me.BtnProgramming.ImageList = Me.ImageList1
        Me.BtnProgramming.Location = New System.Drawing.Point(48, 22)
        Me.BtnProgramming.Name = "BtnProgramming"
        Me.BtnProgramming.Size = New System.Drawing.Size(205, 41)
        Me.BtnProgramming.TabIndex = 2
        Me.BtnProgramming.Text = "برنامه نویسی داده"
        Me.BtnProgramming.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.BtnExcel)
        Me.GroupBox4.Controls.Add(Me.Btnword)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 419)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(146, 167)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "خروجی اطلاعات"
        '
        'Btnword
        '
        Me.Btnword.Location = New System.Drawing.Point(6, 32)
        Me.Btnword.Name = "Btnword"
        Me.Btnword.Size = New System.Drawing.Size(134, 52)
        Me.Btnword.TabIndex = 5
        Me.Btnword.Text = "واژه پرداز"
        Me.Btnword.UseVisualStyleBackColor = True
        '
        'BtnExcel
        '
        Me.BtnExcel.Location = New System.Drawing.Point(6, 101)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(134, 52)
        Me.BtnExcel.TabIndex = 6
        Me.BtnExcel.Text = "صفحه کسترده"
        Me.BtnExcel.UseVisualStyleBackColor = True
        '
        'FrmSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(963, 595)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DGVS)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmSearch"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "جستجو و گزارش"
        CType(Me.DGVS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DGVS As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnEnd As System.Windows.Forms.Button
    Friend WithEvents BtnSearch As System.Windows.Forms.Button
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents cmbSearch As System.Windows.Forms.ComboBox
    Friend WithEvents BtnRefr As System.Windows.Forms.Button
    Friend WithEvents cmbGroup As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMonth As System.Windows.Forms.ComboBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnReportInGridview As System.Windows.Forms.Button
    Friend WithEvents BtnAllReport As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnProgramming As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnExcel As System.Windows.Forms.Button
    Friend WithEvents Btnword As System.Windows.Forms.Button
End Class
