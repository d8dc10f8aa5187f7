<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意:  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtRemainder = New System.Windows.Forms.TextBox()
        Me.txtCeiling = New System.Windows.Forms.TextBox()
        Me.txtFloor = New System.Windows.Forms.TextBox()
        Me.txtSqrt = New System.Windows.Forms.TextBox()
        Me.txtRound = New System.Windows.Forms.TextBox()
        Me.txtLog = New System.Windows.Forms.TextBox()
        Me.txtPow = New System.Windows.Forms.TextBox()
        Me.txtSin = New System.Windows.Forms.TextBox()
        Me.txtCos = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtAbs = New System.Windows.Forms.TextBox()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtRemainder
        '
        Me.txtRemainder.Enabled = False
        Me.txtRemainder.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtRemainder.Location = New System.Drawing.Point(252, 334)
        Me.txtRemainder.Name = "txtRemainder"
        Me.txtRemainder.Size = New System.Drawing.Size(130, 26)
        Me.txtRemainder.TabIndex = 39
        '
        'txtCeiling
        '
        Me.txtCeiling.Enabled = False
        Me.txtCeiling.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtCeiling.Location = New System.Drawing.Point(252, 302)
        Me.txtCeiling.Name = "txtCeiling"
        Me.txtCeiling.Size = New System.Drawing.Size(130, 26)
        Me.txtCeiling.TabIndex = 38
        '
        'txtFloor
        '
        Me.txtFloor.Enabled = False
        Me.txtFloor.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtFloor.Location = New System.Drawing.Point(252, 270)
        Me.txtFloor.Name = "txtFloor"
        Me.txtFloor.Size = New System.Drawing.Size(130, 26)
        Me.txtFloor.TabIndex = 37
        '
        'txtSqrt
        '
        Me.txtSqrt.Enabled = False
        Me.txtSqrt.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtSqrt.Location = New System.Drawing.Point(252, 238)
        Me.txtSqrt.Name = "txtSqrt"
        Me.txtSqrt.Size = New System.Drawing.Size(130, 26)
        Me.txtSqrt.TabIndex = 36
        '
        'txtRound
        '
        Me.txtRound.Enabled = False
        Me.txtRound.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtRound.Location = New System.Drawing.Point(252, 206)
        Me.txtRound.Name = "txtRound"
        Me.txtRound.Size = New System.Drawing.Size(130, 26)
        Me.txtRound.TabIndex = 35
        '
        'txtLog
        '
        Me.txtLog.Enabled = False
        Me.txtLog.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtLog.Location = New System.Drawing.Point(252, 174)
        Me.txtLog.Name = "txtLog"
        Me.txtLog.Size = New System.Drawing.Size(130, 26)
        Me.txtLog.TabIndex = 34
        '
        'txtPow
        '
        Me.txtPow.Enabled = False
        Me.txtPow.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtPow.Location = New System.Drawing.Point(252, 143)
        Me.txtPow.Name = "txtPow"
        Me.txtPow.Size = New System.Drawing.Size(130, 26)
        Me.txtPow.TabIndex = 33
        '
        'txtSin
        '
        Me.txtSin.Enabled = False
        Me.txtSin.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtSin.Location = New System.Drawing.Point(252, 110)
        Me.txtSin.Name = "txtSin"
        Me.txtSin.Size = New System.Drawing.Size(130, 26)
        Me.txtSin.TabIndex = 32
        '
        'txtCos
        '
        Me.txtCos.Enabled = False
        Me.txtCos.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtCos.Location = New System.Drawing.Point(252, 78)
        Me.txtCos.Name = "txtCos"
        Me.txtCos.Size = New System.Drawing.Size(130, 26)
        Me.txtCos.TabIndex = 31
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(41, 336)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(172, 19)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "IEEERemainder (15, 7)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(116, 304)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 19)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Ceiling (1.2)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(128, 272)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 19)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "Floor (1.7)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(149, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 19)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Sqrt (2)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(118, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 19)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Round (3.5)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(143, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 19)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Log (10)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(129, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 19)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Pow (2, 5)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(156, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 19)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Sin (1)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(152, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 19)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Cos (0)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(145, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 19)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Abs (-1)"
        '
        'txtAbs
        '
        Me.txtAbs.Enabled = False
        Me.txtAbs.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtAbs.Location = New System.Drawing.Point(252, 46)
        Me.txtAbs.Name = "txtAbs"
        Me.txtAbs.Size = New System.Drawing.Size(130, 26)
        Me.txtAbs.TabIndex = 20
        '
        'BtnExit
        '
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnExit.Location = New System.Drawing.Point(282, 385)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(100, 32)
        Me.BtnExit.TabIndex = 40
        Me.BtnExit.Text = "Exit"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 449)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.txtRemainder)
        Me.Controls.Add(Me.txtCeiling)
        Me.Controls.Add(Me.txtFloor)
        Me.Controls.Add(Me.txtSqrt)
        Me.Controls.Add(Me.txtRound)
        Me.Controls.Add(Me.txtLog)
        Me.Controls.Add(Me.txtPow)
        Me.Controls.Add(Me.txtSin)
        Me.Controls.Add(Me.txtCos)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtAbs)
        Me.Name = "Form1"
        Me.Text = "exam7-04"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtRemainder As System.Windows.Forms.TextBox
    Friend WithEvents txtCeiling As System.Windows.Forms.TextBox
    Friend WithEvents txtFloor As System.Windows.Forms.TextBox
    Friend WithEvents txtSqrt As System.Windows.Forms.TextBox
    Friend WithEvents txtRound As System.Windows.Forms.TextBox
    Friend WithEvents txtLog As System.Windows.Forms.TextBox
    Friend WithEvents txtPow As System.Windows.Forms.TextBox
    Friend WithEvents txtSin As System.Windows.Forms.TextBox
    Friend WithEvents txtCos As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAbs As System.Windows.Forms.TextBox
    Friend WithEvents BtnExit As System.Windows.Forms.Button

End Class
