<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDelete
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDelete))
        Me.DGVD = New System.Windows.Forms.DataGridView()
        Me.BtnDelete = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDelete = New System.Windows.Forms.TextBox()
        Me.BtnDeleteAll = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BtnEnd = New System.Windows.Forms.Button()
        Me.BtnR = New System.Windows.Forms.Button()
        CType(Me.DGVD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGVD
        '
        Me.DGVD.AllowUserToAddRows = False
        Me.DGVD.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DGVD.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVD.Location = New System.Drawing.Point(12, 12)
        Me.DGVD.Name = "DGVD"
        Me.DGVD.Size = New System.Drawing.Size(939, 479)
        Me.DGVD.TabIndex = 0
        Me.DGVD.TabStop = False
        '
        'BtnDelete
        '
        Me.BtnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnDelete.ImageIndex = 1
        Me.BtnDelete.ImageList = Me.ImageList1
        Me.BtnDelete.Location = New System.Drawing.Point(529, 22)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(158, 45)
        Me.BtnDelete.TabIndex = 1
        Me.BtnDelete.Text = "حذف"
        Me.BtnDelete.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "add.png")
        Me.ImageList1.Images.SetKeyName(1, "delete.png")
        Me.ImageList1.Images.SetKeyName(2, "search.png")
        Me.ImageList1.Images.SetKeyName(3, "download.png")
        Me.ImageList1.Images.SetKeyName(4, "refresh.png")
        Me.ImageList1.Images.SetKeyName(5, "text_page.png")
        Me.ImageList1.Images.SetKeyName(6, "back.png")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(855, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "شماره فاکتور"
        '
        'txtDelete
        '
        Me.txtDelete.Location = New System.Drawing.Point(693, 22)
        Me.txtDelete.Name = "txtDelete"
        Me.txtDelete.Size = New System.Drawing.Size(146, 23)
        Me.txtDelete.TabIndex = 0
        '
        'BtnDeleteAll
        '
        Me.BtnDeleteAll.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnDeleteAll.ImageIndex = 1
        Me.BtnDeleteAll.ImageList = Me.ImageList1
        Me.BtnDeleteAll.Location = New System.Drawing.Point(365, 22)
        Me.BtnDeleteAll.Name = "BtnDeleteAll"
        Me.BtnDeleteAll.Size = New System.Drawing.Size(158, 45)
        Me.BtnDeleteAll.TabIndex = 2
        Me.BtnDeleteAll.Text = "حذف همه"
        Me.BtnDeleteAll.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.BtnEnd)
        Me.GroupBox1.Controls.Add(Me.BtnR)
        Me.GroupBox1.Controls.Add(Me.BtnDeleteAll)
        Me.GroupBox1.Controls.Add(Me.txtDelete)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.BtnDelete)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 497)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(942, 87)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'BtnEnd
        '
        Me.BtnEnd.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnEnd.ImageKey = "back.png"
        Me.BtnEnd.ImageList = Me.ImageList1
        Me.BtnEnd.Location = New System.Drawing.Point(37, 22)
        Me.BtnEnd.Name = "BtnEnd"
        Me.BtnEnd.Size = New System.Drawing.Size(158, 45)
        Me.BtnEnd.TabIndex = 4
        Me.BtnEnd.Text = "خروج"
        Me.BtnEnd.UseVisualStyleBackColor = True
        '
        'BtnR
        '
        Me.BtnR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnR.ImageIndex = 4
        Me.BtnR.ImageList = Me.ImageList1
        Me.BtnR.Location = New System.Drawing.Point(201, 22)
        Me.BtnR.Name = "BtnR"
        Me.BtnR.Size = New System.Drawing.Size(158, 45)
        Me.BtnR.TabIndex = 3
        Me.BtnR.Text = "بازسازی لیست"
        Me.BtnR.UseVisualStyleBackColor = True
        '
        'FrmDelete
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(963, 593)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DGVD)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmDelete"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "حذف"
        CType(Me.DGVD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DGVD As System.Windows.Forms.DataGridView
    Friend WithEvents BtnDelete As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDelete As System.Windows.Forms.TextBox
    Friend WithEvents BtnDeleteAll As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnEnd As System.Windows.Forms.Button
    Friend WithEvents BtnR As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
End Class
