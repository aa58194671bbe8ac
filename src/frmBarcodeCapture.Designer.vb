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
        Me.btnBGGID0 = New System.Windows.Forms.Button()
        Me.btnBGGID9 = New System.Windows.Forms.Button()
        Me.btnBGGID8 = New System.Windows.Forms.Button()
        Me.btnBGGID7 = New System.Windows.Forms.Button()
        Me.btnBGGID6 = New System.Windows.Forms.Button()
        Me.btnBGGID5 = New System.Windows.Forms.Button()
        Me.btnBGGID4 = New System.Windows.Forms.Button()
        Me.btnBGGID3 = New System.Windows.Forms.Button()
        Me.btnBGGID2 = New System.Windows.Forms.Button()
        Me.btnBGGID1 = New System.Windows.Forms.Button()
        Me.tbBGGID = New System.Windows.Forms.TextBox()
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
        'btnBGGID0
        '
        Me.btnBGGID0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID0.Location = New System.Drawing.Point(12, 225)
        Me.btnBGGID0.Name = "btnBGGID0"
        Me.btnBGGID0.Size = New System.Drawing.Size(108, 51)
        Me.btnBGGID0.TabIndex = 79
        Me.btnBGGID0.Text = "0"
        Me.btnBGGID0.UseVisualStyleBackColor = True
        '
        'btnBGGID9
        '
        Me.btnBGGID9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID9.Location = New System.Drawing.Point(126, 168)
        Me.btnBGGID9.Name = "btnBGGID9"
        Me.btnBGGID9.Size = New System.Drawing.Size(51, 51)
        Me.btnBGGID9.TabIndex = 78
        Me.btnBGGID9.Text = "9"
        Me.btnBGGID9.UseVisualStyleBackColor = True
        '
        'btnBGGID8
        '
        Me.btnBGGID8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID8.Location = New System.Drawing.Point(69, 168)
        Me.btnBGGID8.Name = "btnBGGID8"
        Me.btnBGGID8.Size = New System.Drawing.Size(51, 51)
        Me.btnBGGID8.TabIndex = 77
        Me.btnBGGID8.Text = "8"
        Me.btnBGGID8.UseVisualStyleBackColor = True
        '
        'btnBGGID7
        '
        Me.btnBGGID7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID7.Location = New System.Drawing.Point(12, 168)
        Me.btnBGGID7.Name = "btnBGGID7"
        Me.btnBGGID7.Size = New System.Drawing.Size(51, 51)
        Me.btnBGGID7.TabIndex = 76
        Me.btnBGGID7.Text = "7"
        Me.btnBGGID7.UseVisualStyleBackColor = True
        '
        'btnBGGID6
        '
        Me.btnBGGID6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID6.Location = New System.Drawing.Point(128, 111)
        Me.btnBGGID6.Name = "btnBGGID6"
        Me.btnBGGID6.Size = New System.Drawing.Size(51, 51)
        Me.btnBGGID6.TabIndex = 75
        Me.btnBGGID6.Text = "6"
        Me.btnBGGID6.UseVisualStyleBackColor = True
        '
        'btnBGGID5
        '
        Me.btnBGGID5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID5.Location = New System.Drawing.Point(69, 111)
        Me.btnBGGID5.Name = "btnBGGID5"
        Me.btnBGGID5.Size = New System.Drawing.Size(51, 51)
        Me.btnBGGID5.TabIndex = 74
        Me.btnBGGID5.Text = "5"
        Me.btnBGGID5.UseVisualStyleBackColor = True
        '
        'btnBGGID4
        '
        Me.btnBGGID4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID4.Location = New System.Drawing.Point(12, 111)
        Me.btnBGGID4.Name = "btnBGGID4"
        Me.btnBGGID4.Size = New System.Drawing.Size(51, 51)
        Me.btnBGGID4.TabIndex = 73
        Me.btnBGGID4.Text = "4"
        Me.btnBGGID4.UseVisualStyleBackColor = True
        '
        'btnBGGID3
        '
        Me.btnBGGID3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID3.Location = New System.Drawing.Point(126, 54)
        Me.btnBGGID3.Name = "btnBGGID3"
        Me.btnBGGID3.Size = New System.Drawing.Size(51, 51)
        Me.btnBGGID3.TabIndex = 72
        Me.btnBGGID3.Text = "3"
        Me.btnBGGID3.UseVisualStyleBackColor = True
        '
        'btnBGGID2
        '
        Me.btnBGGID2.AccessibleDescription = ""
        Me.btnBGGID2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID2.Location = New System.Drawing.Point(69, 54)
        Me.btnBGGID2.Name = "btnBGGID2"
        Me.btnBGGID2.Size = New System.Drawing.Size(51, 51)
        Me.btnBGGID2.TabIndex = 71
        Me.btnBGGID2.Text = "2"
        Me.btnBGGID2.UseVisualStyleBackColor = True
        '
        'btnBGGID1
        '
        Me.btnBGGID1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID1.Location = New System.Drawing.Point(12, 54)
        Me.btnBGGID1.Name = "btnBGGID1"
        Me.btnBGGID1.Size = New System.Drawing.Size(51, 51)
        Me.btnBGGID1.TabIndex = 70
        Me.btnBGGID1.Text = "1"
        Me.btnBGGID1.UseVisualStyleBackColor = True
        '
        'tbBGGID
        '
        Me.tbBGGID.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbBGGID.Location = New System.Drawing.Point(12, 12)
        Me.tbBGGID.Name = "tbBGGID"
        Me.tbBGGID.Size = New System.Drawing.Size(279, 36)
        Me.tbBGGID.TabIndex = 0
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
        Me.Controls.Add(Me.btnBGGID0)
        Me.Controls.Add(Me.tbBGGID)
        Me.Controls.Add(Me.btnBGGID9)
        Me.Controls.Add(Me.btnBGGID1)
        Me.Controls.Add(Me.btnBGGID8)
        Me.Controls.Add(Me.btnBGGID2)
        Me.Controls.Add(Me.btnBGGID7)
        Me.Controls.Add(Me.btnBGGID3)
        Me.Controls.Add(Me.btnBGGID6)
        Me.Controls.Add(Me.btnBGGID4)
        Me.Controls.Add(Me.btnBGGID5)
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
    Friend WithEvents btnBGGID0 As System.Windows.Forms.Button
    Friend WithEvents btnBGGID9 As System.Windows.Forms.Button
    Friend WithEvents btnBGGID8 As System.Windows.Forms.Button
    Friend WithEvents btnBGGID7 As System.Windows.Forms.Button
    Friend WithEvents btnBGGID6 As System.Windows.Forms.Button
    Friend WithEvents btnBGGID5 As System.Windows.Forms.Button
    Friend WithEvents btnBGGID4 As System.Windows.Forms.Button
    Friend WithEvents btnBGGID3 As System.Windows.Forms.Button
    Friend WithEvents btnBGGID2 As System.Windows.Forms.Button
    Friend WithEvents btnBGGID1 As System.Windows.Forms.Button
    Friend WithEvents tbBGGID As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
End Class
