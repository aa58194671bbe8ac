<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmModifyLocations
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
        Me.btnBGGID1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnBGGID0 = New System.Windows.Forms.Button()
        Me.btnBGGID9 = New System.Windows.Forms.Button()
        Me.btnBGGID8 = New System.Windows.Forms.Button()
        Me.btnBGGID7 = New System.Windows.Forms.Button()
        Me.btnBGGID6 = New System.Windows.Forms.Button()
        Me.btnBGGID5 = New System.Windows.Forms.Button()
        Me.btnBGGID4 = New System.Windows.Forms.Button()
        Me.btnBGGID3 = New System.Windows.Forms.Button()
        Me.btnBGGID2 = New System.Windows.Forms.Button()
        Me.tbBGGID = New System.Windows.Forms.TextBox()
        Me.shelf3 = New System.Windows.Forms.RadioButton()
        Me.grpShelf = New System.Windows.Forms.GroupBox()
        Me.shelf2 = New System.Windows.Forms.RadioButton()
        Me.shelf1 = New System.Windows.Forms.RadioButton()
        Me.grpCabinet = New System.Windows.Forms.GroupBox()
        Me.cabinetH = New System.Windows.Forms.RadioButton()
        Me.cabinetD = New System.Windows.Forms.RadioButton()
        Me.cabinetC = New System.Windows.Forms.RadioButton()
        Me.cabinetG = New System.Windows.Forms.RadioButton()
        Me.cabinetB = New System.Windows.Forms.RadioButton()
        Me.cabinetF = New System.Windows.Forms.RadioButton()
        Me.cabinetE = New System.Windows.Forms.RadioButton()
        Me.cabinetA = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.grpShelf.SuspendLayout()
        Me.grpCabinet.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBGGID1
        '
        Me.btnBGGID1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID1.Location = New System.Drawing.Point(7, 70)
        Me.btnBGGID1.Name = "btnBGGID1"
        Me.btnBGGID1.Size = New System.Drawing.Size(51, 51)
        Me.btnBGGID1.TabIndex = 70
        Me.btnBGGID1.Text = "1"
        Me.btnBGGID1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.btnBGGID0)
        Me.GroupBox1.Controls.Add(Me.btnBGGID9)
        Me.GroupBox1.Controls.Add(Me.btnBGGID8)
        Me.GroupBox1.Controls.Add(Me.btnBGGID7)
        Me.GroupBox1.Controls.Add(Me.btnBGGID6)
        Me.GroupBox1.Controls.Add(Me.btnBGGID5)
        Me.GroupBox1.Controls.Add(Me.btnBGGID4)
        Me.GroupBox1.Controls.Add(Me.btnBGGID3)
        Me.GroupBox1.Controls.Add(Me.btnBGGID2)
        Me.GroupBox1.Controls.Add(Me.btnBGGID1)
        Me.GroupBox1.Controls.Add(Me.tbBGGID)
        Me.GroupBox1.Location = New System.Drawing.Point(619, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(180, 298)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "BoardGameGeek ID"
        '
        'btnBGGID0
        '
        Me.btnBGGID0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID0.Location = New System.Drawing.Point(7, 241)
        Me.btnBGGID0.Name = "btnBGGID0"
        Me.btnBGGID0.Size = New System.Drawing.Size(110, 51)
        Me.btnBGGID0.TabIndex = 79
        Me.btnBGGID0.Text = "0"
        Me.btnBGGID0.UseVisualStyleBackColor = True
        '
        'btnBGGID9
        '
        Me.btnBGGID9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID9.Location = New System.Drawing.Point(123, 184)
        Me.btnBGGID9.Name = "btnBGGID9"
        Me.btnBGGID9.Size = New System.Drawing.Size(51, 51)
        Me.btnBGGID9.TabIndex = 78
        Me.btnBGGID9.Text = "9"
        Me.btnBGGID9.UseVisualStyleBackColor = True
        '
        'btnBGGID8
        '
        Me.btnBGGID8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID8.Location = New System.Drawing.Point(66, 184)
        Me.btnBGGID8.Name = "btnBGGID8"
        Me.btnBGGID8.Size = New System.Drawing.Size(51, 51)
        Me.btnBGGID8.TabIndex = 77
        Me.btnBGGID8.Text = "8"
        Me.btnBGGID8.UseVisualStyleBackColor = True
        '
        'btnBGGID7
        '
        Me.btnBGGID7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID7.Location = New System.Drawing.Point(7, 184)
        Me.btnBGGID7.Name = "btnBGGID7"
        Me.btnBGGID7.Size = New System.Drawing.Size(51, 51)
        Me.btnBGGID7.TabIndex = 76
        Me.btnBGGID7.Text = "7"
        Me.btnBGGID7.UseVisualStyleBackColor = True
        '
        'btnBGGID6
        '
        Me.btnBGGID6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID6.Location = New System.Drawing.Point(123, 127)
        Me.btnBGGID6.Name = "btnBGGID6"
        Me.btnBGGID6.Size = New System.Drawing.Size(51, 51)
        Me.btnBGGID6.TabIndex = 75
        Me.btnBGGID6.Text = "6"
        Me.btnBGGID6.UseVisualStyleBackColor = True
        '
        'btnBGGID5
        '
        Me.btnBGGID5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID5.Location = New System.Drawing.Point(66, 127)
        Me.btnBGGID5.Name = "btnBGGID5"
        Me.btnBGGID5.Size = New System.Drawing.Size(51, 51)
        Me.btnBGGID5.TabIndex = 74
        Me.btnBGGID5.Text = "5"
        Me.btnBGGID5.UseVisualStyleBackColor = True
        '
        'btnBGGID4
        '
        Me.btnBGGID4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID4.Location = New System.Drawing.Point(7, 127)
        Me.btnBGGID4.Name = "btnBGGID4"
        Me.btnBGGID4.Size = New System.Drawing.Size(51, 51)
        Me.btnBGGID4.TabIndex = 73
        Me.btnBGGID4.Text = "4"
        Me.btnBGGID4.UseVisualStyleBackColor = True
        '
        'btnBGGID3
        '
        Me.btnBGGID3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBGGID3.Location = New System.Drawing.Point(121, 70)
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
        Me.btnBGGID2.Location = New System.Drawing.Point(64, 70)
        Me.btnBGGID2.Name = "btnBGGID2"
        Me.btnBGGID2.Size = New System.Drawing.Size(51, 51)
        Me.btnBGGID2.TabIndex = 71
        Me.btnBGGID2.Text = "2"
        Me.btnBGGID2.UseVisualStyleBackColor = True
        '
        'tbBGGID
        '
        Me.tbBGGID.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbBGGID.Location = New System.Drawing.Point(6, 18)
        Me.tbBGGID.Name = "tbBGGID"
        Me.tbBGGID.Size = New System.Drawing.Size(165, 36)
        Me.tbBGGID.TabIndex = 0
        '
        'shelf3
        '
        Me.shelf3.Appearance = System.Windows.Forms.Appearance.Button
        Me.shelf3.BackColor = System.Drawing.Color.White
        Me.shelf3.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shelf3.Location = New System.Drawing.Point(146, 15)
        Me.shelf3.Name = "shelf3"
        Me.shelf3.Size = New System.Drawing.Size(64, 64)
        Me.shelf3.TabIndex = 2
        Me.shelf3.TabStop = True
        Me.shelf3.Text = "3"
        Me.shelf3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.shelf3.UseVisualStyleBackColor = False
        '
        'grpShelf
        '
        Me.grpShelf.Controls.Add(Me.shelf3)
        Me.grpShelf.Controls.Add(Me.shelf2)
        Me.grpShelf.Controls.Add(Me.shelf1)
        Me.grpShelf.Location = New System.Drawing.Point(396, 150)
        Me.grpShelf.Name = "grpShelf"
        Me.grpShelf.Size = New System.Drawing.Size(217, 160)
        Me.grpShelf.TabIndex = 15
        Me.grpShelf.TabStop = False
        Me.grpShelf.Text = "New Shelf"
        '
        'shelf2
        '
        Me.shelf2.Appearance = System.Windows.Forms.Appearance.Button
        Me.shelf2.BackColor = System.Drawing.Color.White
        Me.shelf2.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shelf2.Location = New System.Drawing.Point(76, 15)
        Me.shelf2.Name = "shelf2"
        Me.shelf2.Size = New System.Drawing.Size(64, 64)
        Me.shelf2.TabIndex = 1
        Me.shelf2.TabStop = True
        Me.shelf2.Text = "2"
        Me.shelf2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.shelf2.UseVisualStyleBackColor = False
        '
        'shelf1
        '
        Me.shelf1.Appearance = System.Windows.Forms.Appearance.Button
        Me.shelf1.BackColor = System.Drawing.Color.White
        Me.shelf1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shelf1.Location = New System.Drawing.Point(6, 15)
        Me.shelf1.Name = "shelf1"
        Me.shelf1.Size = New System.Drawing.Size(64, 64)
        Me.shelf1.TabIndex = 0
        Me.shelf1.TabStop = True
        Me.shelf1.Text = "1"
        Me.shelf1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.shelf1.UseVisualStyleBackColor = False
        '
        'grpCabinet
        '
        Me.grpCabinet.Controls.Add(Me.cabinetH)
        Me.grpCabinet.Controls.Add(Me.cabinetD)
        Me.grpCabinet.Controls.Add(Me.cabinetC)
        Me.grpCabinet.Controls.Add(Me.cabinetG)
        Me.grpCabinet.Controls.Add(Me.cabinetB)
        Me.grpCabinet.Controls.Add(Me.cabinetF)
        Me.grpCabinet.Controls.Add(Me.cabinetE)
        Me.grpCabinet.Controls.Add(Me.cabinetA)
        Me.grpCabinet.Location = New System.Drawing.Point(12, 150)
        Me.grpCabinet.Name = "grpCabinet"
        Me.grpCabinet.Size = New System.Drawing.Size(287, 160)
        Me.grpCabinet.TabIndex = 14
        Me.grpCabinet.TabStop = False
        Me.grpCabinet.Text = "New Cabinet"
        '
        'cabinetH
        '
        Me.cabinetH.Appearance = System.Windows.Forms.Appearance.Button
        Me.cabinetH.BackColor = System.Drawing.Color.White
        Me.cabinetH.ForeColor = System.Drawing.Color.White
        Me.cabinetH.Image = My.Resources.Resources.H
        Me.cabinetH.Location = New System.Drawing.Point(216, 85)
        Me.cabinetH.Name = "cabinetH"
        Me.cabinetH.Size = New System.Drawing.Size(64, 64)
        Me.cabinetH.TabIndex = 7
        Me.cabinetH.TabStop = True
        Me.cabinetH.Text = "H"
        Me.cabinetH.UseVisualStyleBackColor = False
        '
        'cabinetD
        '
        Me.cabinetD.Appearance = System.Windows.Forms.Appearance.Button
        Me.cabinetD.BackColor = System.Drawing.Color.White
        Me.cabinetD.ForeColor = System.Drawing.Color.White
        Me.cabinetD.Image = My.Resources.Resources.D
        Me.cabinetD.Location = New System.Drawing.Point(76, 85)
        Me.cabinetD.Name = "cabinetD"
        Me.cabinetD.Size = New System.Drawing.Size(64, 64)
        Me.cabinetD.TabIndex = 3
        Me.cabinetD.TabStop = True
        Me.cabinetD.Text = "D"
        Me.cabinetD.UseVisualStyleBackColor = False
        '
        'cabinetC
        '
        Me.cabinetC.Appearance = System.Windows.Forms.Appearance.Button
        Me.cabinetC.BackColor = System.Drawing.Color.White
        Me.cabinetC.ForeColor = System.Drawing.Color.White
        Me.cabinetC.Image = My.Resources.Resources.C
        Me.cabinetC.Location = New System.Drawing.Point(76, 15)
        Me.cabinetC.Name = "cabinetC"
        Me.cabinetC.Size = New System.Drawing.Size(64, 64)
        Me.cabinetC.TabIndex = 2
        Me.cabinetC.TabStop = True
        Me.cabinetC.Text = "C"
        Me.cabinetC.UseVisualStyleBackColor = False
        '
        'cabinetG
        '
        Me.cabinetG.Appearance = System.Windows.Forms.Appearance.Button
        Me.cabinetG.BackColor = System.Drawing.Color.White
        Me.cabinetG.ForeColor = System.Drawing.Color.White
        Me.cabinetG.Image = My.Resources.Resources.G
        Me.cabinetG.Location = New System.Drawing.Point(216, 15)
        Me.cabinetG.Name = "cabinetG"
        Me.cabinetG.Size = New System.Drawing.Size(64, 64)
        Me.cabinetG.TabIndex = 6
        Me.cabinetG.TabStop = True
        Me.cabinetG.Text = "G"
        Me.cabinetG.UseVisualStyleBackColor = False
        '
        'cabinetB
        '
        Me.cabinetB.Appearance = System.Windows.Forms.Appearance.Button
        Me.cabinetB.BackColor = System.Drawing.Color.White
        Me.cabinetB.ForeColor = System.Drawing.Color.White
        Me.cabinetB.Image = My.Resources.Resources.B
        Me.cabinetB.Location = New System.Drawing.Point(6, 85)
        Me.cabinetB.Name = "cabinetB"
        Me.cabinetB.Size = New System.Drawing.Size(64, 64)
        Me.cabinetB.TabIndex = 1
        Me.cabinetB.TabStop = True
        Me.cabinetB.Text = "B"
        Me.cabinetB.UseVisualStyleBackColor = False
        '
        'cabinetF
        '
        Me.cabinetF.Appearance = System.Windows.Forms.Appearance.Button
        Me.cabinetF.BackColor = System.Drawing.Color.White
        Me.cabinetF.ForeColor = System.Drawing.Color.White
        Me.cabinetF.Image = My.Resources.Resources.F
        Me.cabinetF.Location = New System.Drawing.Point(146, 85)
        Me.cabinetF.Name = "cabinetF"
        Me.cabinetF.Size = New System.Drawing.Size(64, 64)
        Me.cabinetF.TabIndex = 5
        Me.cabinetF.TabStop = True
        Me.cabinetF.Text = "F"
        Me.cabinetF.UseVisualStyleBackColor = False
        '
        'cabinetE
        '
        Me.cabinetE.Appearance = System.Windows.Forms.Appearance.Button
        Me.cabinetE.BackColor = System.Drawing.Color.White
        Me.cabinetE.ForeColor = System.Drawing.Color.White
        Me.cabinetE.Image = My.Resources.Resources.E
        Me.cabinetE.Location = New System.Drawing.Point(146, 15)
        Me.cabinetE.Name = "cabinetE"
        Me.cabinetE.Size = New System.Drawing.Size(64, 64)
        Me.cabinetE.TabIndex = 4
        Me.cabinetE.TabStop = True
        Me.cabinetE.Text = "E"
        Me.cabinetE.UseVisualStyleBackColor = False
        '
        'cabinetA
        '
        Me.cabinetA.Appearance = System.Windows.Forms.Appearance.Button
        Me.cabinetA.BackColor = System.Drawing.Color.White
        Me.cabinetA.ForeColor = System.Drawing.Color.White
        Me.cabinetA.Image = My.Resources.Resources.A
        Me.cabinetA.Location = New System.Drawing.Point(6, 15)
        Me.cabinetA.Name = "cabinetA"
        Me.cabinetA.Size = New System.Drawing.Size(64, 64)
        Me.cabinetA.TabIndex = 0
        Me.cabinetA.TabStop = True
        Me.cabinetA.Text = "A"
        Me.cabinetA.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ComboBox1)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(601, 62)
        Me.GroupBox4.TabIndex = 16
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Game Name"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(589, 33)
        Me.ComboBox1.TabIndex = 0
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button42.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.Location = New System.Drawing.Point(696, 316)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(103, 53)
        Me.Button42.TabIndex = 18
        Me.Button42.Text = "Cancel"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button40.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.Location = New System.Drawing.Point(12, 316)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(103, 53)
        Me.Button40.TabIndex = 17
        Me.Button40.Text = "Save"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 80)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(601, 64)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Current Location"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 32)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(123, 241)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 51)
        Me.Button1.TabIndex = 81
        Me.Button1.Text = "<<"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmModifyLocations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(811, 378)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpShelf)
        Me.Controls.Add(Me.grpCabinet)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button40)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmModifyLocations"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modify Game Data"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpShelf.ResumeLayout(False)
        Me.grpCabinet.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnBGGID1 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btnBGGID0 As Button
    Friend WithEvents btnBGGID9 As Button
    Friend WithEvents btnBGGID8 As Button
    Friend WithEvents btnBGGID7 As Button
    Friend WithEvents btnBGGID6 As Button
    Friend WithEvents btnBGGID5 As Button
    Friend WithEvents btnBGGID4 As Button
    Friend WithEvents btnBGGID3 As Button
    Friend WithEvents btnBGGID2 As Button
    Friend WithEvents tbBGGID As TextBox
    Friend WithEvents shelf3 As RadioButton
    Friend WithEvents cabinetE As RadioButton
    Friend WithEvents cabinetA As RadioButton
    Friend WithEvents grpShelf As GroupBox
    Friend WithEvents shelf2 As RadioButton
    Friend WithEvents shelf1 As RadioButton
    Friend WithEvents cabinetC As RadioButton
    Friend WithEvents cabinetG As RadioButton
    Friend WithEvents cabinetB As RadioButton
    Friend WithEvents cabinetH As RadioButton
    Friend WithEvents cabinetD As RadioButton
    Friend WithEvents cabinetF As RadioButton
    Friend WithEvents grpCabinet As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Button42 As Button
    Friend WithEvents Button40 As Button
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Button1 As Button
End Class
