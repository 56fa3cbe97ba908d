<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAdd))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtNumFact = New System.Windows.Forms.TextBox()
        Me.txtNameCustomer = New System.Windows.Forms.TextBox()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.txtMasoolPey = New System.Windows.Forms.TextBox()
        Me.txtMasoolNasb = New System.Windows.Forms.TextBox()
        Me.txtadr = New System.Windows.Forms.TextBox()
        Me.txtmobile = New System.Windows.Forms.TextBox()
        Me.txtTell = New System.Windows.Forms.TextBox()
        Me.txtOther = New System.Windows.Forms.TextBox()
        Me.mskDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Btn_New = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.ChDate = New System.Windows.Forms.CheckBox()
        Me.cmbGroup = New System.Windows.Forms.ComboBox()
        Me.cmbMonth = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(505, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "شماره فاکتور"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(514, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "نام مشتری"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(421, 339)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Label3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(551, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "شهر"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(495, 102)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "مسئول پیگیری"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(506, 131)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "مسئول نصب"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(473, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(111, 16)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "ماه ارسال سفارش"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(554, 190)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 16)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "گروه"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(546, 220)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 16)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "آدرس"
        '
        'txtNumFact
        '
        Me.txtNumFact.Location = New System.Drawing.Point(294, 12)
        Me.txtNumFact.Name = "txtNumFact"
        Me.txtNumFact.Size = New System.Drawing.Size(169, 23)
        Me.txtNumFact.TabIndex = 0
        '
        'txtNameCustomer
        '
        Me.txtNameCustomer.Location = New System.Drawing.Point(294, 41)
        Me.txtNameCustomer.Name = "txtNameCustomer"
        Me.txtNameCustomer.Size = New System.Drawing.Size(169, 23)
        Me.txtNameCustomer.TabIndex = 1
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(322, 70)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(141, 23)
        Me.txtCity.TabIndex = 2
        '
        'txtMasoolPey
        '
        Me.txtMasoolPey.Location = New System.Drawing.Point(294, 99)
        Me.txtMasoolPey.Name = "txtMasoolPey"
        Me.txtMasoolPey.Size = New System.Drawing.Size(169, 23)
        Me.txtMasoolPey.TabIndex = 3
        '
        'txtMasoolNasb
        '
        Me.txtMasoolNasb.Location = New System.Drawing.Point(294, 128)
        Me.txtMasoolNasb.Name = "txtMasoolNasb"
        Me.txtMasoolNasb.Size = New System.Drawing.Size(169, 23)
        Me.txtMasoolNasb.TabIndex = 4
        '
        'txtadr
        '
        Me.txtadr.Location = New System.Drawing.Point(9, 217)
        Me.txtadr.Name = "txtadr"
        Me.txtadr.Size = New System.Drawing.Size(454, 23)
        Me.txtadr.TabIndex = 7
        '
        'txtmobile
        '
        Me.txtmobile.Location = New System.Drawing.Point(294, 246)
        Me.txtmobile.Name = "txtmobile"
        Me.txtmobile.Size = New System.Drawing.Size(169, 23)
        Me.txtmobile.TabIndex = 8
        '
        'txtTell
        '
        Me.txtTell.Location = New System.Drawing.Point(294, 275)
        Me.txtTell.Name = "txtTell"
        Me.txtTell.Size = New System.Drawing.Size(169, 23)
        Me.txtTell.TabIndex = 9
        '
        'txtOther
        '
        Me.txtOther.Location = New System.Drawing.Point(9, 304)
        Me.txtOther.Name = "txtOther"
        Me.txtOther.Size = New System.Drawing.Size(454, 23)
        Me.txtOther.TabIndex = 10
        '
        'mskDate
        '
        Me.mskDate.Location = New System.Drawing.Point(294, 332)
        Me.mskDate.Mask = "13##/##/##"
        Me.mskDate.Name = "mskDate"
        Me.mskDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.mskDate.Size = New System.Drawing.Size(169, 23)
        Me.mskDate.TabIndex = 11
        Me.mskDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(515, 249)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 16)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "تلفن همراه"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(522, 278)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 16)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "تلفن ثابت"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(546, 307)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 16)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "دیگر"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(533, 339)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 16)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "تاریخ :"
        '
        'Btn_New
        '
        Me.Btn_New.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_New.ImageKey = "add.png"
        Me.Btn_New.ImageList = Me.ImageList1
        Me.Btn_New.Location = New System.Drawing.Point(310, 370)
        Me.Btn_New.Name = "Btn_New"
        Me.Btn_New.Size = New System.Drawing.Size(153, 43)
        Me.Btn_New.TabIndex = 13
        Me.Btn_New.Text = "جدید"
        Me.Btn_New.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "add.png")
        Me.ImageList1.Images.SetKeyName(1, "back.png")
        '
        'BtnExit
        '
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnExit.ImageIndex = 1
        Me.BtnExit.ImageList = Me.ImageList1
        Me.BtnExit.Location = New System.Drawing.Point(151, 370)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(153, 43)
        Me.BtnExit.TabIndex = 14
        Me.BtnExit.Text = "خروج"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'ChDate
        '
        Me.ChDate.AutoSize = True
        Me.ChDate.Checked = True
        Me.ChDate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChDate.Location = New System.Drawing.Point(206, 333)
        Me.ChDate.Name = "ChDate"
        Me.ChDate.Size = New System.Drawing.Size(82, 20)
        Me.ChDate.TabIndex = 12
        Me.ChDate.Text = "تاریخ امروز"
        Me.ChDate.UseVisualStyleBackColor = True
        '
        'cmbGroup
        '
        Me.cmbGroup.FormattingEnabled = True
        Me.cmbGroup.Items.AddRange(New Object() {"خانگی", "صنعتی", "نیمه صنعتی"})
        Me.cmbGroup.Location = New System.Drawing.Point(322, 187)
        Me.cmbGroup.Name = "cmbGroup"
        Me.cmbGroup.Size = New System.Drawing.Size(141, 24)
        Me.cmbGroup.TabIndex = 6
        '
        'cmbMonth
        '
        Me.cmbMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMonth.FormattingEnabled = True
        Me.cmbMonth.Items.AddRange(New Object() {"فر وردین", "اردیبهشت", "خرداد", "تیر ", "مرداد", "شهریور", "مهر", "آبان", "آذر", "دی", "بهمن", "اسفند"})
        Me.cmbMonth.Location = New System.Drawing.Point(322, 157)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Size = New System.Drawing.Size(141, 24)
        Me.cmbMonth.TabIndex = 5
        '
        'FrmAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 441)
        Me.Controls.Add(Me.cmbGroup)
        Me.Controls.Add(Me.cmbMonth)
        Me.Controls.Add(Me.ChDate)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.Btn_New)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.mskDate)
        Me.Controls.Add(Me.txtOther)
        Me.Controls.Add(Me.txtTell)
        Me.Controls.Add(Me.txtmobile)
        Me.Controls.Add(Me.txtadr)
        Me.Controls.Add(Me.txtMasoolNasb)
        Me.Controls.Add(Me.txtMasoolPey)
        Me.Controls.Add(Me.txtCity)
        Me.Controls.Add(Me.txtNameCustomer)
        Me.Controls.Add(Me.txtNumFact)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "FrmAdd"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "جدید"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtNumFact As System.Windows.Forms.TextBox
    Friend WithEvents txtNameCustomer As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtMasoolPey As System.Windows.Forms.TextBox
    Friend WithEvents txtMasoolNasb As System.Windows.Forms.TextBox
    Friend WithEvents txtadr As System.Windows.Forms.TextBox
    Friend WithEvents txtmobile As System.Windows.Forms.TextBox
    Friend WithEvents txtTell As System.Windows.Forms.TextBox
    Friend WithEvents txtOther As System.Windows.Forms.TextBox
    Friend WithEvents mskDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Btn_New As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents ChDate As System.Windows.Forms.CheckBox
    Friend WithEvents cmbGroup As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMonth As System.Windows.Forms.ComboBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
End Class
