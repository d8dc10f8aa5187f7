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
        Me.BtnCalculate = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CarPicture = New System.Windows.Forms.PictureBox()
        Me.Net2 = New System.Windows.Forms.TextBox()
        Me.Total2 = New System.Windows.Forms.TextBox()
        Me.Interest2 = New System.Windows.Forms.TextBox()
        Me.Loan2 = New System.Windows.Forms.TextBox()
        Me.Down2 = New System.Windows.Forms.TextBox()
        Me.Net1 = New System.Windows.Forms.TextBox()
        Me.Total1 = New System.Windows.Forms.TextBox()
        Me.Interest1 = New System.Windows.Forms.TextBox()
        Me.Loan1 = New System.Windows.Forms.TextBox()
        Me.Down1 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Price = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Net3 = New System.Windows.Forms.TextBox()
        Me.Total3 = New System.Windows.Forms.TextBox()
        Me.Interest3 = New System.Windows.Forms.TextBox()
        Me.Loan3 = New System.Windows.Forms.TextBox()
        Me.Down3 = New System.Windows.Forms.TextBox()
        Me.BtnNew = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        CType(Me.CarPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnCalculate
        '
        Me.BtnCalculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnCalculate.Location = New System.Drawing.Point(513, 17)
        Me.BtnCalculate.Name = "BtnCalculate"
        Me.BtnCalculate.Size = New System.Drawing.Size(98, 43)
        Me.BtnCalculate.TabIndex = 63
        Me.BtnCalculate.Text = "Calculate"
        Me.BtnCalculate.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label19.Location = New System.Drawing.Point(451, 29)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(38, 19)
        Me.Label19.TabIndex = 62
        Me.Label19.Text = "บาท"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.Location = New System.Drawing.Point(701, 393)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 19)
        Me.Label18.TabIndex = 61
        Me.Label18.Text = "บาท"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label17.Location = New System.Drawing.Point(701, 341)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(38, 19)
        Me.Label17.TabIndex = 60
        Me.Label17.Text = "บาท"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label16.Location = New System.Drawing.Point(701, 304)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 19)
        Me.Label16.TabIndex = 59
        Me.Label16.Text = "บาท"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label15.Location = New System.Drawing.Point(701, 269)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 19)
        Me.Label15.TabIndex = 58
        Me.Label15.Text = "บาท"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label14.Location = New System.Drawing.Point(701, 231)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 19)
        Me.Label14.TabIndex = 57
        Me.Label14.Text = "บาท"
        '
        'CarPicture
        '
        Me.CarPicture.Image = CType(resources.GetObject("CarPicture.Image"), System.Drawing.Image)
        Me.CarPicture.Location = New System.Drawing.Point(14, 11)
        Me.CarPicture.Name = "CarPicture"
        Me.CarPicture.Size = New System.Drawing.Size(170, 104)
        Me.CarPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CarPicture.TabIndex = 56
        Me.CarPicture.TabStop = False
        '
        'Net2
        '
        Me.Net2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Net2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Net2.ForeColor = System.Drawing.Color.Black
        Me.Net2.Location = New System.Drawing.Point(370, 391)
        Me.Net2.Name = "Net2"
        Me.Net2.ReadOnly = True
        Me.Net2.Size = New System.Drawing.Size(100, 26)
        Me.Net2.TabIndex = 55
        Me.Net2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Total2
        '
        Me.Total2.Enabled = False
        Me.Total2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Total2.Location = New System.Drawing.Point(370, 335)
        Me.Total2.Name = "Total2"
        Me.Total2.Size = New System.Drawing.Size(100, 26)
        Me.Total2.TabIndex = 54
        Me.Total2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Interest2
        '
        Me.Interest2.Enabled = False
        Me.Interest2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Interest2.Location = New System.Drawing.Point(370, 298)
        Me.Interest2.Name = "Interest2"
        Me.Interest2.Size = New System.Drawing.Size(100, 26)
        Me.Interest2.TabIndex = 53
        Me.Interest2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Loan2
        '
        Me.Loan2.Enabled = False
        Me.Loan2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Loan2.Location = New System.Drawing.Point(370, 263)
        Me.Loan2.Name = "Loan2"
        Me.Loan2.Size = New System.Drawing.Size(100, 26)
        Me.Loan2.TabIndex = 52
        Me.Loan2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Down2
        '
        Me.Down2.Enabled = False
        Me.Down2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Down2.Location = New System.Drawing.Point(370, 229)
        Me.Down2.Name = "Down2"
        Me.Down2.Size = New System.Drawing.Size(100, 26)
        Me.Down2.TabIndex = 51
        Me.Down2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Net1
        '
        Me.Net1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Net1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Net1.ForeColor = System.Drawing.Color.Black
        Me.Net1.Location = New System.Drawing.Point(161, 391)
        Me.Net1.Name = "Net1"
        Me.Net1.ReadOnly = True
        Me.Net1.Size = New System.Drawing.Size(100, 26)
        Me.Net1.TabIndex = 50
        Me.Net1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Total1
        '
        Me.Total1.Enabled = False
        Me.Total1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Total1.Location = New System.Drawing.Point(161, 335)
        Me.Total1.Name = "Total1"
        Me.Total1.Size = New System.Drawing.Size(100, 26)
        Me.Total1.TabIndex = 49
        Me.Total1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Interest1
        '
        Me.Interest1.Enabled = False
        Me.Interest1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Interest1.Location = New System.Drawing.Point(161, 298)
        Me.Interest1.Name = "Interest1"
        Me.Interest1.Size = New System.Drawing.Size(100, 26)
        Me.Interest1.TabIndex = 48
        Me.Interest1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Loan1
        '
        Me.Loan1.Enabled = False
        Me.Loan1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Loan1.Location = New System.Drawing.Point(161, 263)
        Me.Loan1.Name = "Loan1"
        Me.Loan1.Size = New System.Drawing.Size(100, 26)
        Me.Loan1.TabIndex = 47
        Me.Loan1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Down1
        '
        Me.Down1.Enabled = False
        Me.Down1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Down1.Location = New System.Drawing.Point(161, 229)
        Me.Down1.Name = "Down1"
        Me.Down1.Size = New System.Drawing.Size(100, 26)
        Me.Down1.TabIndex = 46
        Me.Down1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.Location = New System.Drawing.Point(10, 391)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(123, 19)
        Me.Label13.TabIndex = 45
        Me.Label13.Text = "ผ่อนชำระเดือนละ"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.Location = New System.Drawing.Point(11, 353)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(122, 18)
        Me.Label12.TabIndex = 44
        Me.Label12.Text = "(เงินกู้รวมดอกเบี้ย)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.Location = New System.Drawing.Point(47, 334)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(86, 19)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "ยอดเงินรวม"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(71, 300)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 19)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "ดอกเบี้ย"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(33, 263)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 19)
        Me.Label9.TabIndex = 41
        Me.Label9.Text = "ยอดเงินที่ยื่นกู้"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(65, 229)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 19)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "เงินดาวน์"
        '
        'Price
        '
        Me.Price.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Price.Location = New System.Drawing.Point(326, 22)
        Me.Price.Name = "Price"
        Me.Price.Size = New System.Drawing.Size(110, 26)
        Me.Price.TabIndex = 39
        Me.Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(354, 190)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 19)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "ดอกเบี้ย 3.25% ต่อปี"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(335, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(178, 19)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "ดาวน์ 0%  ผ่อน 72 เดือน"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(390, 131)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 19)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "แผน #2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(143, 190)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(141, 19)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "ดอกเบี้ย 1.5% ต่อปี"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(124, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(187, 19)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "ดาวน์ 25%  ผ่อน 48 เดือน"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(179, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 19)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "แผน #1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(224, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 19)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "ราคารถยนต์"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label20.Location = New System.Drawing.Point(580, 190)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(92, 19)
        Me.Label20.TabIndex = 66
        Me.Label20.Text = "ดอกเบี้ย 0%"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label21.Location = New System.Drawing.Point(537, 160)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(187, 19)
        Me.Label21.TabIndex = 65
        Me.Label21.Text = "ดาวน์ 30%  ผ่อน 36 เดือน"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label22.Location = New System.Drawing.Point(592, 131)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 19)
        Me.Label22.TabIndex = 64
        Me.Label22.Text = "แผน #3"
        '
        'Net3
        '
        Me.Net3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Net3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Net3.ForeColor = System.Drawing.Color.Black
        Me.Net3.Location = New System.Drawing.Point(572, 391)
        Me.Net3.Name = "Net3"
        Me.Net3.ReadOnly = True
        Me.Net3.Size = New System.Drawing.Size(100, 26)
        Me.Net3.TabIndex = 71
        Me.Net3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Total3
        '
        Me.Total3.Enabled = False
        Me.Total3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Total3.Location = New System.Drawing.Point(572, 335)
        Me.Total3.Name = "Total3"
        Me.Total3.Size = New System.Drawing.Size(100, 26)
        Me.Total3.TabIndex = 70
        Me.Total3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Interest3
        '
        Me.Interest3.Enabled = False
        Me.Interest3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Interest3.Location = New System.Drawing.Point(572, 298)
        Me.Interest3.Name = "Interest3"
        Me.Interest3.Size = New System.Drawing.Size(100, 26)
        Me.Interest3.TabIndex = 69
        Me.Interest3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Loan3
        '
        Me.Loan3.Enabled = False
        Me.Loan3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Loan3.Location = New System.Drawing.Point(572, 263)
        Me.Loan3.Name = "Loan3"
        Me.Loan3.Size = New System.Drawing.Size(100, 26)
        Me.Loan3.TabIndex = 68
        Me.Loan3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Down3
        '
        Me.Down3.Enabled = False
        Me.Down3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Down3.Location = New System.Drawing.Point(572, 229)
        Me.Down3.Name = "Down3"
        Me.Down3.Size = New System.Drawing.Size(100, 26)
        Me.Down3.TabIndex = 67
        Me.Down3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnNew
        '
        Me.BtnNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnNew.Location = New System.Drawing.Point(626, 16)
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(98, 43)
        Me.BtnNew.TabIndex = 72
        Me.BtnNew.Text = "New"
        Me.BtnNew.UseMnemonic = False
        Me.BtnNew.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnExit.Location = New System.Drawing.Point(626, 65)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(98, 43)
        Me.BtnExit.TabIndex = 73
        Me.BtnExit.Text = "Exit"
        Me.BtnExit.UseMnemonic = False
        Me.BtnExit.UseVisualStyleBackColor = True
        Me.BtnExit.UseWaitCursor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(769, 453)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnNew)
        Me.Controls.Add(Me.Net3)
        Me.Controls.Add(Me.Total3)
        Me.Controls.Add(Me.Interest3)
        Me.Controls.Add(Me.Loan3)
        Me.Controls.Add(Me.Down3)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.BtnCalculate)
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
        Me.Text = "Quiz4-02"
        CType(Me.CarPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnCalculate As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CarPicture As System.Windows.Forms.PictureBox
    Friend WithEvents Net2 As System.Windows.Forms.TextBox
    Friend WithEvents Total2 As System.Windows.Forms.TextBox
    Friend WithEvents Interest2 As System.Windows.Forms.TextBox
    Friend WithEvents Loan2 As System.Windows.Forms.TextBox
    Friend WithEvents Down2 As System.Windows.Forms.TextBox
    Friend WithEvents Net1 As System.Windows.Forms.TextBox
    Friend WithEvents Total1 As System.Windows.Forms.TextBox
    Friend WithEvents Interest1 As System.Windows.Forms.TextBox
    Friend WithEvents Loan1 As System.Windows.Forms.TextBox
    Friend WithEvents Down1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Price As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Net3 As System.Windows.Forms.TextBox
    Friend WithEvents Total3 As System.Windows.Forms.TextBox
    Friend WithEvents Interest3 As System.Windows.Forms.TextBox
    Friend WithEvents Loan3 As System.Windows.Forms.TextBox
    Friend WithEvents Down3 As System.Windows.Forms.TextBox
    Friend WithEvents BtnNew As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button

End Class
