<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fcode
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
        Me.txtSQL = New System.Windows.Forms.TextBox
        Me.BtnSQL = New System.Windows.Forms.Button
        Me.BtnEnd = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtSQL
        '
        Me.txtSQL.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSQL.Location = New System.Drawing.Point(12, 12)
        Me.txtSQL.Multiline = True
        Me.txtSQL.Name = "txtSQL"
        Me.txtSQL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSQL.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSQL.Size = New System.Drawing.Size(627, 81)
        Me.txtSQL.TabIndex = 0
        '
        'BtnSQL
        '
        Me.BtnSQL.Location = New System.Drawing.Point(454, 99)
        Me.BtnSQL.Name = "BtnSQL"
        Me.BtnSQL.Size = New System.Drawing.Size(185, 33)
        Me.BtnSQL.TabIndex = 1
        Me.BtnSQL.Text = "اجرا خط فرمان"
        Me.BtnSQL.UseVisualStyleBackColor = True
        '
        'BtnEnd
        '
        Me.BtnEnd.Location = New System.Drawing.Point(298, 97)
        Me.BtnEnd.Name = "BtnEnd"
        Me.BtnEnd.Size = New System.Drawing.Size(150, 33)
        Me.BtnEnd.TabIndex = 2
        Me.BtnEnd.Text = "خروج"
        Me.BtnEnd.UseVisualStyleBackColor = True
        '
        'Fcode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 142)
        Me.Controls.Add(Me.BtnEnd)
        Me.Controls.Add(Me.BtnSQL)
        Me.Controls.Add(Me.txtSQL)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Fcode"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "محیط برنامه نویسی SQL"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSQL As System.Windows.Forms.TextBox
    Friend WithEvents BtnSQL As System.Windows.Forms.Button
    Friend WithEvents BtnEnd As System.Windows.Forms.Button
End Class
