<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Price = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Down1 = New System.Windows.Forms.TextBox()
        Me.Loan1 = New System.Windows.Forms.TextBox()
        Me.Interest1 = New System.Windows.Forms.TextBox()
        Me.Total1 = New System.Windows.Forms.TextBox()
        Me.Net1 = New System.Windows.Forms.TextBox()
        Me.Net2 = New System.Windows.Forms.TextBox()
        Me.Total2 = New System.Windows.Forms.TextBox()
        Me.Interest2 = New System.Windows.Forms.TextBox()
        Me.Loan2 = New System.Windows.Forms.TextBox()
        Me.Down2 = New System.Windows.Forms.TextBox()
        Me.CarPicture = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Calculate = New System.Windows.Forms.Button()
        CType(Me.CarPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(227, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ราคารถยนต์"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(250, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "แผน #1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(195, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(187, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "ดาวน์ 25%  ผ่อน 48 เดือน"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(214, 156)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(141, 19)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "ดอกเบี้ย 1.5% ต่อปี"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(425, 156)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 19)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "ดอกเบี้ย 3.25% ต่อปี"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(406, 126)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(178, 19)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "ดาวน์ 0%  ผ่อน 72 เดือน"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(461, 97)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 19)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "แผน #2"
        '
        'Price
        '
        Me.Price.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Price.Location = New System.Drawing.Point(335, 38)
        Me.Price.Name = "Price"
        Me.Price.Size = New System.Drawing.Size(110, 26)
        Me.Price.TabIndex = 7
        Me.Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(158, 203)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 19)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "เงินดาวน์"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(126, 237)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 19)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "ยอดเงินที่ยื่นกู้"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(164, 274)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 19)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "ดอกเบี้ย"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.Location = New System.Drawing.Point(140, 308)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(86, 19)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "ยอดเงินรวม"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.Location = New System.Drawing.Point(104, 327)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(122, 18)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "(เงินกู้รวมดอกเบี้ย)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.Location = New System.Drawing.Point(103, 365)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(123, 19)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "ผ่อนชำระเดือนละ"
        '
        'Down1
        '
        Me.Down1.Enabled = False
        Me.Down1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Down1.Location = New System.Drawing.Point(254, 203)
        Me.Down1.Name = "Down1"
        Me.Down1.Size = New System.Drawing.Size(100, 26)
        Me.Down1.TabIndex = 14
        Me.Down1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Loan1
        '
        Me.Loan1.Enabled = False
        Me.Loan1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Loan1.Location = New System.Drawing.Point(254, 237)
        Me.Loan1.Name = "Loan1"
        Me.Loan1.Size = New System.Drawing.Size(100, 26)
        Me.Loan1.TabIndex = 15
        Me.Loan1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Interest1
        '
        Me.Interest1.Enabled = False
        Me.Interest1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Interest1.Location = New System.Drawing.Point(254, 272)
        Me.Interest1.Name = "Interest1"
        Me.Interest1.Size = New System.Drawing.Size(100, 26)
        Me.Interest1.TabIndex = 16
        Me.Interest1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Total1
        '
        Me.Total1.Enabled = False
        Me.Total1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Total1.Location = New System.Drawing.Point(254, 309)
        Me.Total1.Name = "Total1"
        Me.Total1.Size = New System.Drawing.Size(100, 26)
        Me.Total1.TabIndex = 17
        Me.Total1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Net1
        '
        Me.Net1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Net1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Net1.ForeColor = System.Drawing.Color.Black
        Me.Net1.Location = New System.Drawing.Point(254, 365)
        Me.Net1.Name = "Net1"
        Me.Net1.ReadOnly = True
        Me.Net1.Size = New System.Drawing.Size(100, 26)
        Me.Net1.TabIndex = 18
        Me.Net1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Net2
        '
        Me.Net2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Net2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Net2.ForeColor = System.Drawing.Color.Black
        Me.Net2.Location = New System.Drawing.Point(447, 365)
        Me.Net2.Name = "Net2"
        Me.Net2.ReadOnly = True
        Me.Net2.Size = New System.Drawing.Size(100, 26)
        Me.Net2.TabIndex = 23
        Me.Net2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Total2
        '
        Me.Total2.Enabled = False
        Me.Total2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Total2.Location = New System.Drawing.Point(447, 309)
        Me.Total2.Name = "Total2"
        Me.Total2.Size = New System.Drawing.Size(100, 26)
        Me.Total2.TabIndex = 22
        Me.Total2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Interest2
        '
        Me.Interest2.Enabled = False
        Me.Interest2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Interest2.Location = New System.Drawing.Point(447, 272)
        Me.Interest2.Name = "Interest2"
        Me.Interest2.Size = New System.Drawing.Size(100, 26)
        Me.Interest2.TabIndex = 21
        Me.Interest2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Loan2
        '
        Me.Loan2.Enabled = False
        Me.Loan2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Loan2.Location = New System.Drawing.Point(447, 237)
        Me.Loan2.Name = "Loan2"
        Me.Loan2.Size = New System.Drawing.Size(100, 26)
        Me.Loan2.TabIndex = 20
        Me.Loan2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Down2
        '
        Me.Down2.Enabled = False
        Me.Down2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Down2.Location = New System.Drawing.Point(447, 203)
        Me.Down2.Name = "Down2"
        Me.Down2.Size = New System.Drawing.Size(100, 26)
        Me.Down2.TabIndex = 19
        Me.Down2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CarPicture
        '
        Me.CarPicture.Image = CType(resources.GetObject("CarPicture.Image"), System.Drawing.Image)
        Me.CarPicture.Location = New System.Drawing.Point(27, 19)
        Me.CarPicture.Name = "CarPicture"
        Me.CarPicture.Size = New System.Drawing.Size(170, 104)
        Me.CarPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CarPicture.TabIndex = 24
        Me.CarPicture.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label14.Location = New System.Drawing.Point(568, 206)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 19)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "บาท"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label15.Location = New System.Drawing.Point(568, 244)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 19)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "บาท"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label16.Location = New System.Drawing.Point(568, 279)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 19)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "บาท"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label17.Location = New System.Drawing.Point(568, 316)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(38, 19)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "บาท"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.Location = New System.Drawing.Point(568, 368)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 19)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "บาท"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label19.Location = New System.Drawing.Point(461, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(38, 19)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "บาท"
        '
        'Calculate
        '
        Me.Calculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Calculate.Location = New System.Drawing.Point(520, 30)
        Me.Calculate.Name = "Calculate"
        Me.Calculate.Size = New System.Drawing.Size(98, 43)
        Me.Calculate.TabIndex = 31
        Me.Calculate.Text = "คำนวณ"
        Me.Calculate.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(647, 418)
        Me.Controls.Add(Me.Calculate)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.CarPicture)
        Me.Controls.Add(Me.Net2)
        Me.Controls.Add(Me.Total2)
        Me.Controls.Add(Me.Interest2)
        Me.Controls.Add(Me.Loan2)
        Me.Controls.Add(Me.Down2)
        Me.Controls.Add(Me.Net1)
        Me.Controls.Add(Me.Total1)
        Me.Controls.Add(Me.Interest1)
        Me.Controls.Add(Me.Loan1)
        Me.Controls.Add(Me.Down1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Price)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "exam4-02"
        CType(Me.CarPicture, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Price As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Down1 As System.Windows.Forms.TextBox
    Friend WithEvents Loan1 As System.Windows.Forms.TextBox
    Friend WithEvents Interest1 As System.Windows.Forms.TextBox
    Friend WithEvents Total1 As System.Windows.Forms.TextBox
    Friend WithEvents Net1 As System.Windows.Forms.TextBox
    Friend WithEvents Net2 As System.Windows.Forms.TextBox
    Friend WithEvents Total2 As System.Windows.Forms.TextBox
    Friend WithEvents Interest2 As System.Windows.Forms.TextBox
    Friend WithEvents Loan2 As System.Windows.Forms.TextBox
    Friend WithEvents Down2 As System.Windows.Forms.TextBox
    Friend WithEvents CarPicture As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Calculate As System.Windows.Forms.Button

End Class
