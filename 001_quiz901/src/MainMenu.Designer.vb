<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainMenu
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
        Me.cmdMenu1 = New System.Windows.Forms.Button()
        Me.cmdMenu2 = New System.Windows.Forms.Button()
        Me.cmdMenu3 = New System.Windows.Forms.Button()
        Me.cmdMenu4 = New System.Windows.Forms.Button()
        Me.cmdMenu5 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmdMenu1
        '
        Me.cmdMenu1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmdMenu1.Location = New System.Drawing.Point(40, 20)
        Me.cmdMenu1.Name = "cmdMenu1"
        Me.cmdMenu1.Size = New System.Drawing.Size(220, 43)
        Me.cmdMenu1.TabIndex = 0
        Me.cmdMenu1.Text = "เปิดบัญชีใหม่"
        Me.cmdMenu1.UseVisualStyleBackColor = True
        '
        'cmdMenu2
        '
        Me.cmdMenu2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmdMenu2.Location = New System.Drawing.Point(40, 75)
        Me.cmdMenu2.Name = "cmdMenu2"
        Me.cmdMenu2.Size = New System.Drawing.Size(220, 43)
        Me.cmdMenu2.TabIndex = 1
        Me.cmdMenu2.Text = "ฝากเงิน"
        Me.cmdMenu2.UseVisualStyleBackColor = True
        '
        'cmdMenu3
        '
        Me.cmdMenu3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmdMenu3.Location = New System.Drawing.Point(40, 130)
        Me.cmdMenu3.Name = "cmdMenu3"
        Me.cmdMenu3.Size = New System.Drawing.Size(220, 43)
        Me.cmdMenu3.TabIndex = 2
        Me.cmdMenu3.Text = "ถอนเงิน"
        Me.cmdMenu3.UseVisualStyleBackColor = True
        '
        'cmdMenu4
        '
        Me.cmdMenu4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmdMenu4.Location = New System.Drawing.Point(40, 185)
        Me.cmdMenu4.Name = "cmdMenu4"
        Me.cmdMenu4.Size = New System.Drawing.Size(220, 43)
        Me.cmdMenu4.TabIndex = 3
        Me.cmdMenu4.Text = "พิมพ์ Statements"
        Me.cmdMenu4.UseVisualStyleBackColor = True
        '
        'cmdMenu5
        '
        Me.cmdMenu5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmdMenu5.Location = New System.Drawing.Point(40, 240)
        Me.cmdMenu5.Name = "cmdMenu5"
        Me.cmdMenu5.Size = New System.Drawing.Size(220, 43)
        Me.cmdMenu5.TabIndex = 4
        Me.cmdMenu5.Text = "ปิดบัญชี"
        Me.cmdMenu5.UseVisualStyleBackColor = True
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 310)
        Me.Controls.Add(Me.cmdMenu1)
        Me.Controls.Add(Me.cmdMenu2)
        Me.Controls.Add(Me.cmdMenu3)
        Me.Controls.Add(Me.cmdMenu4)
        Me.Controls.Add(Me.cmdMenu5)
        Me.Name = "MainMenu"
        Me.Text = "MainMenu"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdMenu1 As Button
    Friend WithEvents cmdMenu2 As Button
    Friend WithEvents cmdMenu3 As Button
    Friend WithEvents cmdMenu4 As Button
    Friend WithEvents cmdMenu5 As Button
End Class
