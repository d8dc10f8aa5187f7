<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Menu1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TextAcc_no = New System.Windows.Forms.MaskedTextBox()
        Me.TextTime = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextDate = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextAmount = New System.Windows.Forms.TextBox()
        Me.TextTel = New System.Windows.Forms.TextBox()
        Me.TextName = New System.Windows.Forms.TextBox()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TextAcc_no
        '
        Me.TextAcc_no.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextAcc_no.Location = New System.Drawing.Point(217, 70)
        Me.TextAcc_no.Mask = "00000"
        Me.TextAcc_no.Name = "TextAcc_no"
        Me.TextAcc_no.Size = New System.Drawing.Size(52, 26)
        Me.TextAcc_no.TabIndex = 1
        Me.TextAcc_no.ValidatingType = GetType(Integer)
        '
        'TextTime
        '
        Me.TextTime.Enabled = False
        Me.TextTime.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextTime.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextTime.Location = New System.Drawing.Point(217, 308)
        Me.TextTime.Name = "TextTime"
        Me.TextTime.Size = New System.Drawing.Size(89, 26)
        Me.TextTime.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(143, 305)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 19)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "เวลา"
        '
        'TextDate
        '
        Me.TextDate.Enabled = False
        Me.TextDate.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextDate.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextDate.Location = New System.Drawing.Point(217, 276)
        Me.TextDate.Name = "TextDate"
        Me.TextDate.Size = New System.Drawing.Size(89, 26)
        Me.TextDate.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(145, 275)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 19)
        Me.Label7.TabIndex = 45
        Me.Label7.Text = "วันที่"
        '
        'TextAmount
        '
        Me.TextAmount.Enabled = False
        Me.TextAmount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextAmount.Location = New System.Drawing.Point(217, 204)
        Me.TextAmount.Name = "TextAmount"
        Me.TextAmount.Size = New System.Drawing.Size(156, 26)
        Me.TextAmount.TabIndex = 4
        '
        'TextTel
        '
        Me.TextTel.Enabled = False
        Me.TextTel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextTel.Location = New System.Drawing.Point(217, 154)
        Me.TextTel.Name = "TextTel"
        Me.TextTel.Size = New System.Drawing.Size(156, 26)
        Me.TextTel.TabIndex = 3
        '
        'TextName
        '
        Me.TextName.Enabled = False
        Me.TextName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextName.Location = New System.Drawing.Point(217, 111)
        Me.TextName.Name = "TextName"
        Me.TextName.Size = New System.Drawing.Size(219, 26)
        Me.TextName.TabIndex = 2
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(170, 364)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(143, 43)
        Me.cmdCancel.TabIndex = 0
        Me.cmdCancel.Text = "Cancel / Return"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(335, 364)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(101, 43)
        Me.cmdSave.TabIndex = 7
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(65, 231)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 19)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "(ขั้นต่ำ 500 บาท)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(18, 204)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(172, 19)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "ยอดเงินฝากเพื่อเปิดบัญชี"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(91, 154)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 19)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "เบอร์โทรศัพท์"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(98, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 19)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "ชื่อ-นามสกุล"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(112, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 19)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "เลขที่บัญชี"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Yellow
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(6, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(473, 29)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "เปิดบัญชีใหม่"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Menu1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(485, 432)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextAcc_no)
        Me.Controls.Add(Me.TextTime)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextDate)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextAmount)
        Me.Controls.Add(Me.TextTel)
        Me.Controls.Add(Me.TextName)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Menu1"
        Me.Text = "Menu1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextAcc_no As MaskedTextBox
    Friend WithEvents TextTime As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TextDate As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TextAmount As TextBox
    Friend WithEvents TextTel As TextBox
    Friend WithEvents TextName As TextBox
    Friend WithEvents cmdCancel As Button
    Friend WithEvents cmdSave As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label8 As Label
End Class
