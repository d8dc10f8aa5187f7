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
        Me.TextBoxMin = New System.Windows.Forms.TextBox()
        Me.TextBoxMax = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnMaxMin = New System.Windows.Forms.Button()
        Me.BtnSort = New System.Windows.Forms.Button()
        Me.BtnInput = New System.Windows.Forms.Button()
        Me.TextBoxSort2 = New System.Windows.Forms.TextBox()
        Me.TextBoxSort1 = New System.Windows.Forms.TextBox()
        Me.TextBoxOriginal = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBoxMin
        '
        Me.TextBoxMin.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxMin.Location = New System.Drawing.Point(324, 357)
        Me.TextBoxMin.Name = "TextBoxMin"
        Me.TextBoxMin.ReadOnly = True
        Me.TextBoxMin.Size = New System.Drawing.Size(58, 26)
        Me.TextBoxMin.TabIndex = 27
        '
        'TextBoxMax
        '
        Me.TextBoxMax.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxMax.Location = New System.Drawing.Point(324, 325)
        Me.TextBoxMax.Name = "TextBoxMax"
        Me.TextBoxMax.ReadOnly = True
        Me.TextBoxMax.Size = New System.Drawing.Size(58, 26)
        Me.TextBoxMax.TabIndex = 26
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(195, 356)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(122, 18)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Minimum Value ="
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(257, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 18)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Sorting"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(292, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 18)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "by Descending"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(187, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 18)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "by Ascending"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(34, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 18)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Original Value"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(189, 328)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 18)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Maximum Value ="
        '
        'BtnMaxMin
        '
        Me.BtnMaxMin.Enabled = False
        Me.BtnMaxMin.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnMaxMin.Location = New System.Drawing.Point(307, 406)
        Me.BtnMaxMin.Name = "BtnMaxMin"
        Me.BtnMaxMin.Size = New System.Drawing.Size(75, 34)
        Me.BtnMaxMin.TabIndex = 19
        Me.BtnMaxMin.Text = "Max/Min"
        Me.BtnMaxMin.UseVisualStyleBackColor = True
        '
        'BtnSort
        '
        Me.BtnSort.Enabled = False
        Me.BtnSort.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnSort.Location = New System.Drawing.Point(202, 406)
        Me.BtnSort.Name = "BtnSort"
        Me.BtnSort.Size = New System.Drawing.Size(75, 34)
        Me.BtnSort.TabIndex = 18
        Me.BtnSort.Text = "Sorting"
        Me.BtnSort.UseVisualStyleBackColor = True
        '
        'BtnInput
        '
        Me.BtnInput.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnInput.Location = New System.Drawing.Point(49, 406)
        Me.BtnInput.Name = "BtnInput"
        Me.BtnInput.Size = New System.Drawing.Size(75, 34)
        Me.BtnInput.TabIndex = 0
        Me.BtnInput.Text = "Input"
        Me.BtnInput.UseVisualStyleBackColor = True
        '
        'TextBoxSort2
        '
        Me.TextBoxSort2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxSort2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxSort2.Location = New System.Drawing.Point(295, 69)
        Me.TextBoxSort2.Multiline = True
        Me.TextBoxSort2.Name = "TextBoxSort2"
        Me.TextBoxSort2.ReadOnly = True
        Me.TextBoxSort2.Size = New System.Drawing.Size(87, 244)
        Me.TextBoxSort2.TabIndex = 16
        Me.TextBoxSort2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxSort1
        '
        Me.TextBoxSort1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBoxSort1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxSort1.Location = New System.Drawing.Point(190, 69)
        Me.TextBoxSort1.Multiline = True
        Me.TextBoxSort1.Name = "TextBoxSort1"
        Me.TextBoxSort1.ReadOnly = True
        Me.TextBoxSort1.Size = New System.Drawing.Size(87, 244)
        Me.TextBoxSort1.TabIndex = 15
        Me.TextBoxSort1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxOriginal
        '
        Me.TextBoxOriginal.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBoxOriginal.Location = New System.Drawing.Point(37, 69)
        Me.TextBoxOriginal.Multiline = True
        Me.TextBoxOriginal.Name = "TextBoxOriginal"
        Me.TextBoxOriginal.ReadOnly = True
        Me.TextBoxOriginal.Size = New System.Drawing.Size(87, 244)
        Me.TextBoxOriginal.TabIndex = 14
        Me.TextBoxOriginal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 472)
        Me.Controls.Add(Me.TextBoxMin)
        Me.Controls.Add(Me.TextBoxMax)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnMaxMin)
        Me.Controls.Add(Me.BtnSort)
        Me.Controls.Add(Me.BtnInput)
        Me.Controls.Add(Me.TextBoxSort2)
        Me.Controls.Add(Me.TextBoxSort1)
        Me.Controls.Add(Me.TextBoxOriginal)
        Me.Name = "Form1"
        Me.Text = "Sorting and Find Max/Min"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxMin As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMax As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnMaxMin As System.Windows.Forms.Button
    Friend WithEvents BtnSort As System.Windows.Forms.Button
    Friend WithEvents BtnInput As System.Windows.Forms.Button
    Friend WithEvents TextBoxSort2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSort1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOriginal As System.Windows.Forms.TextBox

End Class
