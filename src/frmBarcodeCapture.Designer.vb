<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBarcodeCapture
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBarcodeCapture))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnBarcode0 = New System.Windows.Forms.Button()
        Me.btnBarcode9 = New System.Windows.Forms.Button()
        Me.btnBarcode8 = New System.Windows.Forms.Button()
        Me.btnBarcode7 = New System.Windows.Forms.Button()
        Me.btnBarcode6 = New System.Windows.Forms.Button()
        Me.btnBarcode5 = New System.Windows.Forms.Button()
        Me.btnBarcode4 = New System.Windows.Forms.Button()
        Me.btnBarcode3 = New System.Windows.Forms.Button()
        Me.btnBarcode2 = New System.Windows.Forms.Button()
        Me.btnBarcode1 = New System.Windows.Forms.Button()
        Me.tbBarcode = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(126, 225)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(49, 51)
        Me.Button1.TabIndex = 80
        Me.Button1.Text = "<<"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnBarcode0
        '
        Me.btnBarcode0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBarcode0.Location = New System.Drawing.Point(12, 225)
        Me.btnBarcode0.Name = "btnBarcode0"
        Me.btnBarcode0.Size = New System.Drawing.Size(108, 51)
        Me.btnBarcode0.TabIndex = 79
        Me.btnBarcode0.Text = "0"
        Me.btnBarcode0.UseVisualStyleBackColor = True
        '
        'btnBarcode9
        '
        Me.btnBarcode9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBarcode9.Location = New System.Drawing.Point(126, 168)
        Me.btnBarcode9.Name = "btnBarcode9"
        Me.btnBarcode9.Size = New System.Drawing.Size(51, 51)
        Me.btnBarcode9.TabIndex = 78
        Me.btnBarcode9.Text = "9"
        Me.btnBarcode9.UseVisualStyleBackColor = True
        '
        'btnBarcode8
        '
        Me.btnBarcode8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBarcode8.Location = New System.Drawing.Point(69, 168)
        Me.btnBarcode8.Name = "btnBarcode8"
        Me.btnBarcode8.Size = New System.Drawing.Size(51, 51)
        Me.btnBarcode8.TabIndex = 77
        Me.btnBarcode8.Text = "8"
        Me.btnBarcode8.UseVisualStyleBackColor = True
        '
        'btnBarcode7
        '
        Me.btnBarcode7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBarcode7.Location = New System.Drawing.Point(12, 168)
        Me.btnBarcode7.Name = "btnBarcode7"
        Me.btnBarcode7.Size = New System.Drawing.Size(51, 51)
        Me.btnBarcode7.TabIndex = 76
        Me.btnBarcode7.Text = "7"
        Me.btnBarcode7.UseVisualStyleBackColor = True
        '
        'btnBarcode6
        '
        Me.btnBarcode6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBarcode6.Location = New System.Drawing.Point(128, 111)
        Me.btnBarcode6.Name = "btnBarcode6"
        Me.btnBarcode6.Size = New System.Drawing.Size(51, 51)
        Me.btnBarcode6.TabIndex = 75
        Me.btnBarcode6.Text = "6"
        Me.btnBarcode6.UseVisualStyleBackColor = True
        '
        'btnBarcode5
        '
        Me.btnBarcode5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBarcode5.Location = New System.Drawing.Point(69, 111)
        Me.btnBarcode5.Name = "btnBarcode5"
        Me.btnBarcode5.Size = New System.Drawing.Size(51, 51)
        Me.btnBarcode5.TabIndex = 74
        Me.btnBarcode5.Text = "5"
        Me.btnBarcode5.UseVisualStyleBackColor = True
        '
        'btnBarcode4
        '
        Me.btnBarcode4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBarcode4.Location = New System.Drawing.Point(12, 111)
        Me.btnBarcode4.Name = "btnBarcode4"
        Me.btnBarcode4.Size = New System.Drawing.Size(51, 51)
        Me.btnBarcode4.TabIndex = 73
        Me.btnBarcode4.Text = "4"
        Me.btnBarcode4.UseVisualStyleBackColor = True
        '
        'btnBarcode3
        '
        Me.btnBarcode3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBarcode3.Location = New System.Drawing.Point(126, 54)
        Me.btnBarcode3.Name = "btnBarcode3"
        Me.btnBarcode3.Size = New System.Drawing.Size(51, 51)
        Me.btnBarcode3.TabIndex = 72
        Me.btnBarcode3.Text = "3"
        Me.btnBarcode3.UseVisualStyleBackColor = True
        '
        'btnBarcode2
        '
        Me.btnBarcode2.AccessibleDescription = ""
        Me.btnBarcode2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBarcode2.Location = New System.Drawing.Point(69, 54)
        Me.btnBarcode2.Name = "btnBarcode2"
        Me.btnBarcode2.Size = New System.Drawing.Size(51, 51)
        Me.btnBarcode2.TabIndex = 71
        Me.btnBarcode2.Text = "2"
        Me.btnBarcode2.UseVisualStyleBackColor = True
        '
        'btnBarcode1
        '
        Me.btnBarcode1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBarcode1.Location = New System.Drawing.Point(12, 54)
        Me.btnBarcode1.Name = "btnBarcode1"
        Me.btnBarcode1.Size = New System.Drawing.Size(51, 51)
        Me.btnBarcode1.TabIndex = 70
        Me.btnBarcode1.Text = "1"
        Me.btnBarcode1.UseVisualStyleBackColor = True
        '
        'tbBarcode
        '
        Me.tbBarcode.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbBarcode.Location = New System.Drawing.Point(12, 12)
        Me.tbBarcode.Name = "tbBarcode"
        Me.tbBarcode.Size = New System.Drawing.Size(279, 36)
        Me.tbBarcode.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(183, 54)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(108, 108)
        Me.Button2.TabIndex = 81
        Me.Button2.Text = "OK"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(183, 168)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(108, 108)
        Me.Button3.TabIndex = 82
        Me.Button3.Text = "Cancel"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'frmBarcodeCapture
        '
        Me.AcceptButton = Me.Button2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button3
        Me.ClientSize = New System.Drawing.Size(305, 288)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnBarcode0)
        Me.Controls.Add(Me.tbBarcode)
        Me.Controls.Add(Me.btnBarcode9)
        Me.Controls.Add(Me.btnBarcode1)
        Me.Controls.Add(Me.btnBarcode8)
        Me.Controls.Add(Me.btnBarcode2)
        Me.Controls.Add(Me.btnBarcode7)
        Me.Controls.Add(Me.btnBarcode3)
        Me.Controls.Add(Me.btnBarcode6)
        Me.Controls.Add(Me.btnBarcode4)
        Me.Controls.Add(Me.btnBarcode5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBarcodeCapture"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scan or Enter Barcode"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As Button
    Friend WithEvents btnBarcode0 As System.Windows.Forms.Button
    Friend WithEvents btnBarcode9 As System.Windows.Forms.Button
    Friend WithEvents btnBarcode8 As System.Windows.Forms.Button
    Friend WithEvents btnBarcode7 As System.Windows.Forms.Button
    Friend WithEvents btnBarcode6 As System.Windows.Forms.Button
    Friend WithEvents btnBarcode5 As System.Windows.Forms.Button
    Friend WithEvents btnBarcode4 As System.Windows.Forms.Button
    Friend WithEvents btnBarcode3 As System.Windows.Forms.Button
    Friend WithEvents btnBarcode2 As System.Windows.Forms.Button
    Friend WithEvents btnBarcode1 As System.Windows.Forms.Button
    Friend WithEvents tbBarcode As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
End Class
