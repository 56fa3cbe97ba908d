<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUpdate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUpdate))
        Me.ChDate = New System.Windows.Forms.CheckBox
        Me.BtnExit = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Btn_New = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.mskDate = New System.Windows.Forms.MaskedTextBox
        Me.txtOther = New System.Windows.Forms.TextBox
        Me.txtTell = New System.Windows.Forms.TextBox
        Me.txtmobile = New System.Windows.Forms.TextBox
        Me.cmbGroup = New System.Windows.Forms.ComboBox
        Me.txtadr = New System.Windows.Forms.TextBox
        Me.cmbMonth = New System.Windows.Forms.ComboBox
        Me.txtMasoolNasb = New System.Windows.Forms.TextBox
        Me.txtMasoolPey = New System.Windows.Forms.TextBox
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.txtNameCustomer = New System.Windows.Forms.TextBox
        Me.txtNumFact = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ChDate
        '
        Me.ChDate.AutoSize = True
        Me.ChDate.Checked = True
        Me.ChDate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChDate.Location = New System.Drawing.Point(210, 337)
        Me.ChDate.Name = "ChDate"
        Me.ChDate.Size = New System.Drawing.Size(82, 20)
        Me.ChDate.TabIndex = 12
        Me.ChDate.Text = "تاریخ امروز"
        Me.ChDate.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnExit.ImageKey = "back.png"
        Me.BtnExit.ImageList = Me.ImageList1
        Me.BtnExit.Location = New System.Drawing.Point(155, 374)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(153, 43)
        Me.BtnExit.TabIndex = 14
        Me.BtnExit.Text = "خروج"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "text_page.png")
        Me.ImageList1.Images.SetKeyName(1, "back.png")
        '
        'Btn_New
        '
        Me.Btn_New.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_New.ImageIndex = 0
        Me.Btn_New.ImageList = Me.ImageList1
        Me.Btn_New.Location = New System.Drawing.Point(310, 374)
        Me.Btn_New.Name = "Btn_New"
        Me.Btn_New.Size = New System.Drawing.Size(153, 43)
        Me.Btn_New.TabIndex = 13
        Me.Btn_New.Text = "ویرایش"
        Me.Btn_New.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(533, 341)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 16)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "تاریخ :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(546, 309)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 16)
        Me.Label12.TabIndex = 51
        Me.Label12.Text = "دیگر"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(522, 280)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 16)
        Me.Label11.TabIndex = 50
        Me.Label11.Text = "تلفن ثابت"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(515, 251)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 16)
        Me.Label10.TabIndex = 49
        Me.Label10.Text = "تلفن همراه"
        '
        'mskDate
        '
        Me.mskDate.Location = New System.Drawing.Point(294, 334)
        Me.mskDate.Mask = "13##/##/##"
        Me.mskDate.Name = "mskDate"
        Me.mskDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.mskDate.Size = New System.Drawing.Size(169, 23)
        Me.mskDate.TabIndex = 11
        Me.mskDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtOther
        '
        Me.txtOther.Location = New System.Drawing.Point(9, 306)
        Me.txtOther.Name = "txtOther"
        Me.txtOther.Size = New System.Drawing.Size(454, 23)
        Me.txtOther.TabIndex = 10
        '
        'txtTell
        '
        Me.txtTell.Location = New System.Drawing.Point(294, 277)
        Me.txtTell.Name = "txtTell"
        Me.txtTell.Size = New System.Drawing.Size(169, 23)
        Me.txtTell.TabIndex = 9
        '
        'txtmobile
        '
        Me.txtmobile.Location = New System.Drawing.Point(294, 248)
        Me.txtmobile.Name = "txtmobile"
        Me.txtmobile.Size = New System.Drawing.Size(169, 23)
        Me.txtmobile.TabIndex = 8
        '
        'cmbGroup
        '
        Me.cmbGroup.FormattingEnabled = True
        Me.cmbGroup.Items.AddRange(New Object() {"خانگی", "صنعتی", "نیمه صنعتی"})
        Me.cmbGroup.Location = New System.Drawing.Point(322, 189)
        Me.cmbGroup.Name = "cmbGroup"
        Me.cmbGroup.Size = New System.Drawing.Size(141, 24)
        Me.cmbGroup.TabIndex = 6
        '
        'txtadr
        '
        Me.txtadr.Location = New System.Drawing.Point(9, 219)
        Me.txtadr.Name = "txtadr"
        Me.txtadr.Size = New System.Drawing.Size(454, 23)
        Me.txtadr.TabIndex = 7
        '
        'cmbMonth
        '
        Me.cmbMonth.FormattingEnabled = True
        Me.cmbMonth.Items.AddRange(New Object() {"فر وردین", "اردیبهشت", "خرداد", "تیر ", "مرداد", "شهریور", "مهر", "آبان", "آذر", "دی", "بهمن", "اسفند"})
        Me.cmbMonth.Location = New System.Drawing.Point(322, 159)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Size = New System.Drawing.Size(141, 24)
        Me.cmbMonth.TabIndex = 5
        '
        'txtMasoolNasb
        '
        Me.txtMasoolNasb.Location = New System.Drawing.Point(294, 130)
        Me.txtMasoolNasb.Name = "txtMasoolNasb"
        Me.txtMasoolNasb.Size = New System.Drawing.Size(169, 23)
        Me.txtMasoolNasb.TabIndex = 4
        '
        'txtMasoolPey
        '
        Me.txtMasoolPey.Location = New System.Drawing.Point(294, 101)
        Me.txtMasoolPey.Name = "txtMasoolPey"
        Me.txtMasoolPey.Size = New System.Drawing.Size(169, 23)
        Me.txtMasoolPey.TabIndex = 3
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(322, 72)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(141, 23)
        Me.txtCity.TabIndex = 2
        '
        'txtNameCustomer
        '
        Me.txtNameCustomer.Location = New System.Drawing.Point(294, 43)
        Me.txtNameCustomer.Name = "txtNameCustomer"
        Me.txtNameCustomer.Size = New System.Drawing.Size(169, 23)
        Me.txtNameCustomer.TabIndex = 1
        '
        'txtNumFact
        '
        Me.txtNumFact.Location = New System.Drawing.Point(294, 14)
        Me.txtNumFact.Name = "txtNumFact"
        Me.txtNumFact.Size = New System.Drawing.Size(169, 23)
        Me.txtNumFact.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(546, 222)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 16)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "آدرس"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(554, 192)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 16)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "گروه"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(473, 162)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(111, 16)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "ماه ارسال سفارش"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(506, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 16)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "مسئول نصب"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(495, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 16)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "مسئول پیگیری"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(551, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 16)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "شهر"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(421, 341)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 16)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(514, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 16)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "نام مشتری"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(505, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 16)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "شماره فاکتور"
        '
        'FrmUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 436)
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
        Me.Controls.Add(Me.cmbGroup)
        Me.Controls.Add(Me.txtadr)
        Me.Controls.Add(Me.cmbMonth)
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
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "FrmUpdate"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ویرایش"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ChDate As System.Windows.Forms.CheckBox
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents Btn_New As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents mskDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtOther As System.Windows.Forms.TextBox
    Friend WithEvents txtTell As System.Windows.Forms.TextBox
    Friend WithEvents txtmobile As System.Windows.Forms.TextBox
    Friend WithEvents cmbGroup As System.Windows.Forms.ComboBox
    Friend WithEvents txtadr As System.Windows.Forms.TextBox
    Friend WithEvents cmbMonth As System.Windows.Forms.ComboBox
    Friend WithEvents txtMasoolNasb As System.Windows.Forms.TextBox
    Friend WithEvents txtMasoolPey As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtNameCustomer As System.Windows.Forms.TextBox
    Friend WithEvents txtNumFact As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
End Class
