<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnKeyPadPeriod = New System.Windows.Forms.Button()
        Me.btnKeyPadSpace = New System.Windows.Forms.Button()
        Me.btnKeyPadBS = New System.Windows.Forms.Button()
        Me.btnKeyPad0 = New System.Windows.Forms.Button()
        Me.btnKeyPad9 = New System.Windows.Forms.Button()
        Me.btnKeyPad8 = New System.Windows.Forms.Button()
        Me.btnKeyPad7 = New System.Windows.Forms.Button()
        Me.btnKeyPad6 = New System.Windows.Forms.Button()
        Me.btnKeyPad5 = New System.Windows.Forms.Button()
        Me.btnKeyPad4 = New System.Windows.Forms.Button()
        Me.btnKeyPad3 = New System.Windows.Forms.Button()
        Me.btnKeyPad2 = New System.Windows.Forms.Button()
        Me.btnKeyPad1 = New System.Windows.Forms.Button()
        Me.btnKeyPadP = New System.Windows.Forms.Button()
        Me.btnKeyPadO = New System.Windows.Forms.Button()
        Me.btnKeyPadI = New System.Windows.Forms.Button()
        Me.btnKeyPadU = New System.Windows.Forms.Button()
        Me.btnKeyPadY = New System.Windows.Forms.Button()
        Me.btnKeyPadT = New System.Windows.Forms.Button()
        Me.btnKeyPadR = New System.Windows.Forms.Button()
        Me.btnKeyPadE = New System.Windows.Forms.Button()
        Me.btnKeyPadW = New System.Windows.Forms.Button()
        Me.btnKeyPadQ = New System.Windows.Forms.Button()
        Me.btnKeyPadUpper = New System.Windows.Forms.Button()
        Me.btnKeyPadM = New System.Windows.Forms.Button()
        Me.btnKeyPadN = New System.Windows.Forms.Button()
        Me.btnKeyPadB = New System.Windows.Forms.Button()
        Me.btnKeyPadV = New System.Windows.Forms.Button()
        Me.btnKeyPadC = New System.Windows.Forms.Button()
        Me.btnKeyPadX = New System.Windows.Forms.Button()
        Me.btnKeyPadZ = New System.Windows.Forms.Button()
        Me.btnKeyPadL = New System.Windows.Forms.Button()
        Me.btnKeyPadK = New System.Windows.Forms.Button()
        Me.btnKeyPadJ = New System.Windows.Forms.Button()
        Me.btnKeyPadH = New System.Windows.Forms.Button()
        Me.btnKeyPadG = New System.Windows.Forms.Button()
        Me.btnKeyPadF = New System.Windows.Forms.Button()
        Me.btnKeyPadD = New System.Windows.Forms.Button()
        Me.btnKeyPadS = New System.Windows.Forms.Button()
        Me.btnKeyPadA = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.grpAboutSelected = New System.Windows.Forms.GroupBox()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.lblGameTitle = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ColorListBox1 = New RenroLor.ColorListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.grpAboutSelected.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadPeriod)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadSpace)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadBS)
        Me.GroupBox1.Controls.Add(Me.btnKeyPad0)
        Me.GroupBox1.Controls.Add(Me.btnKeyPad9)
        Me.GroupBox1.Controls.Add(Me.btnKeyPad8)
        Me.GroupBox1.Controls.Add(Me.btnKeyPad7)
        Me.GroupBox1.Controls.Add(Me.btnKeyPad6)
        Me.GroupBox1.Controls.Add(Me.btnKeyPad5)
        Me.GroupBox1.Controls.Add(Me.btnKeyPad4)
        Me.GroupBox1.Controls.Add(Me.btnKeyPad3)
        Me.GroupBox1.Controls.Add(Me.btnKeyPad2)
        Me.GroupBox1.Controls.Add(Me.btnKeyPad1)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadP)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadO)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadI)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadU)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadY)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadT)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadR)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadE)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadW)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadQ)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadUpper)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadM)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadN)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadB)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadV)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadC)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadX)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadZ)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadL)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadK)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadJ)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadH)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadG)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadF)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadD)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadS)
        Me.GroupBox1.Controls.Add(Me.btnKeyPadA)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(1091, 729)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(817, 341)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'btnKeyPadPeriod
        '
        Me.btnKeyPadPeriod.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadPeriod.Location = New System.Drawing.Point(606, 226)
        Me.btnKeyPadPeriod.Name = "btnKeyPadPeriod"
        Me.btnKeyPadPeriod.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadPeriod.TabIndex = 42
        Me.btnKeyPadPeriod.Text = "."
        Me.btnKeyPadPeriod.UseVisualStyleBackColor = True
        '
        'btnKeyPadSpace
        '
        Me.btnKeyPadSpace.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadSpace.Location = New System.Drawing.Point(140, 283)
        Me.btnKeyPadSpace.Name = "btnKeyPadSpace"
        Me.btnKeyPadSpace.Size = New System.Drawing.Size(449, 51)
        Me.btnKeyPadSpace.TabIndex = 41
        Me.btnKeyPadSpace.Text = " "
        Me.btnKeyPadSpace.UseVisualStyleBackColor = True
        '
        'btnKeyPadBS
        '
        Me.btnKeyPadBS.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadBS.Location = New System.Drawing.Point(748, 169)
        Me.btnKeyPadBS.Name = "btnKeyPadBS"
        Me.btnKeyPadBS.Size = New System.Drawing.Size(62, 108)
        Me.btnKeyPadBS.TabIndex = 38
        Me.btnKeyPadBS.Text = "<<"
        Me.btnKeyPadBS.UseVisualStyleBackColor = True
        '
        'btnKeyPad0
        '
        Me.btnKeyPad0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPad0.Location = New System.Drawing.Point(735, 55)
        Me.btnKeyPad0.Name = "btnKeyPad0"
        Me.btnKeyPad0.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPad0.TabIndex = 37
        Me.btnKeyPad0.Text = "0"
        Me.btnKeyPad0.UseVisualStyleBackColor = True
        '
        'btnKeyPad9
        '
        Me.btnKeyPad9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPad9.Location = New System.Drawing.Point(654, 55)
        Me.btnKeyPad9.Name = "btnKeyPad9"
        Me.btnKeyPad9.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPad9.TabIndex = 36
        Me.btnKeyPad9.Text = "9"
        Me.btnKeyPad9.UseVisualStyleBackColor = True
        '
        'btnKeyPad8
        '
        Me.btnKeyPad8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPad8.Location = New System.Drawing.Point(573, 55)
        Me.btnKeyPad8.Name = "btnKeyPad8"
        Me.btnKeyPad8.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPad8.TabIndex = 35
        Me.btnKeyPad8.Text = "8"
        Me.btnKeyPad8.UseVisualStyleBackColor = True
        '
        'btnKeyPad7
        '
        Me.btnKeyPad7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPad7.Location = New System.Drawing.Point(492, 55)
        Me.btnKeyPad7.Name = "btnKeyPad7"
        Me.btnKeyPad7.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPad7.TabIndex = 34
        Me.btnKeyPad7.Text = "7"
        Me.btnKeyPad7.UseVisualStyleBackColor = True
        '
        'btnKeyPad6
        '
        Me.btnKeyPad6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPad6.Location = New System.Drawing.Point(411, 55)
        Me.btnKeyPad6.Name = "btnKeyPad6"
        Me.btnKeyPad6.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPad6.TabIndex = 33
        Me.btnKeyPad6.Text = "6"
        Me.btnKeyPad6.UseVisualStyleBackColor = True
        '
        'btnKeyPad5
        '
        Me.btnKeyPad5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPad5.Location = New System.Drawing.Point(330, 55)
        Me.btnKeyPad5.Name = "btnKeyPad5"
        Me.btnKeyPad5.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPad5.TabIndex = 32
        Me.btnKeyPad5.Text = "5"
        Me.btnKeyPad5.UseVisualStyleBackColor = True
        '
        'btnKeyPad4
        '
        Me.btnKeyPad4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPad4.Location = New System.Drawing.Point(249, 55)
        Me.btnKeyPad4.Name = "btnKeyPad4"
        Me.btnKeyPad4.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPad4.TabIndex = 31
        Me.btnKeyPad4.Text = "4"
        Me.btnKeyPad4.UseVisualStyleBackColor = True
        '
        'btnKeyPad3
        '
        Me.btnKeyPad3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPad3.Location = New System.Drawing.Point(168, 55)
        Me.btnKeyPad3.Name = "btnKeyPad3"
        Me.btnKeyPad3.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPad3.TabIndex = 30
        Me.btnKeyPad3.Text = "3"
        Me.btnKeyPad3.UseVisualStyleBackColor = True
        '
        'btnKeyPad2
        '
        Me.btnKeyPad2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPad2.Location = New System.Drawing.Point(87, 55)
        Me.btnKeyPad2.Name = "btnKeyPad2"
        Me.btnKeyPad2.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPad2.TabIndex = 29
        Me.btnKeyPad2.Text = "2"
        Me.btnKeyPad2.UseVisualStyleBackColor = True
        '
        'btnKeyPad1
        '
        Me.btnKeyPad1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPad1.Location = New System.Drawing.Point(6, 55)
        Me.btnKeyPad1.Name = "btnKeyPad1"
        Me.btnKeyPad1.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPad1.TabIndex = 28
        Me.btnKeyPad1.Text = "1"
        Me.btnKeyPad1.UseVisualStyleBackColor = True
        '
        'btnKeyPadP
        '
        Me.btnKeyPadP.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadP.Location = New System.Drawing.Point(735, 112)
        Me.btnKeyPadP.Name = "btnKeyPadP"
        Me.btnKeyPadP.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadP.TabIndex = 27
        Me.btnKeyPadP.Text = "P"
        Me.btnKeyPadP.UseVisualStyleBackColor = True
        '
        'btnKeyPadO
        '
        Me.btnKeyPadO.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadO.Location = New System.Drawing.Point(654, 112)
        Me.btnKeyPadO.Name = "btnKeyPadO"
        Me.btnKeyPadO.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadO.TabIndex = 26
        Me.btnKeyPadO.Text = "O"
        Me.btnKeyPadO.UseVisualStyleBackColor = True
        '
        'btnKeyPadI
        '
        Me.btnKeyPadI.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadI.Location = New System.Drawing.Point(573, 112)
        Me.btnKeyPadI.Name = "btnKeyPadI"
        Me.btnKeyPadI.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadI.TabIndex = 25
        Me.btnKeyPadI.Text = "I"
        Me.btnKeyPadI.UseVisualStyleBackColor = True
        '
        'btnKeyPadU
        '
        Me.btnKeyPadU.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadU.Location = New System.Drawing.Point(492, 112)
        Me.btnKeyPadU.Name = "btnKeyPadU"
        Me.btnKeyPadU.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadU.TabIndex = 24
        Me.btnKeyPadU.Text = "U"
        Me.btnKeyPadU.UseVisualStyleBackColor = True
        '
        'btnKeyPadY
        '
        Me.btnKeyPadY.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadY.Location = New System.Drawing.Point(411, 112)
        Me.btnKeyPadY.Name = "btnKeyPadY"
        Me.btnKeyPadY.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadY.TabIndex = 23
        Me.btnKeyPadY.Text = "Y"
        Me.btnKeyPadY.UseVisualStyleBackColor = True
        '
        'btnKeyPadT
        '
        Me.btnKeyPadT.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadT.Location = New System.Drawing.Point(330, 112)
        Me.btnKeyPadT.Name = "btnKeyPadT"
        Me.btnKeyPadT.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadT.TabIndex = 22
        Me.btnKeyPadT.Text = "T"
        Me.btnKeyPadT.UseVisualStyleBackColor = True
        '
        'btnKeyPadR
        '
        Me.btnKeyPadR.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadR.Location = New System.Drawing.Point(249, 112)
        Me.btnKeyPadR.Name = "btnKeyPadR"
        Me.btnKeyPadR.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadR.TabIndex = 21
        Me.btnKeyPadR.Text = "R"
        Me.btnKeyPadR.UseVisualStyleBackColor = True
        '
        'btnKeyPadE
        '
        Me.btnKeyPadE.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadE.Location = New System.Drawing.Point(168, 112)
        Me.btnKeyPadE.Name = "btnKeyPadE"
        Me.btnKeyPadE.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadE.TabIndex = 20
        Me.btnKeyPadE.Text = "E"
        Me.btnKeyPadE.UseVisualStyleBackColor = True
        '
        'btnKeyPadW
        '
        Me.btnKeyPadW.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadW.Location = New System.Drawing.Point(87, 112)
        Me.btnKeyPadW.Name = "btnKeyPadW"
        Me.btnKeyPadW.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadW.TabIndex = 19
        Me.btnKeyPadW.Text = "W"
        Me.btnKeyPadW.UseVisualStyleBackColor = True
        '
        'btnKeyPadQ
        '
        Me.btnKeyPadQ.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadQ.Location = New System.Drawing.Point(6, 112)
        Me.btnKeyPadQ.Name = "btnKeyPadQ"
        Me.btnKeyPadQ.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadQ.TabIndex = 18
        Me.btnKeyPadQ.Text = "Q"
        Me.btnKeyPadQ.UseVisualStyleBackColor = True
        '
        'btnKeyPadUpper
        '
        Me.btnKeyPadUpper.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadUpper.Location = New System.Drawing.Point(687, 226)
        Me.btnKeyPadUpper.Name = "btnKeyPadUpper"
        Me.btnKeyPadUpper.Size = New System.Drawing.Size(55, 51)
        Me.btnKeyPadUpper.TabIndex = 17
        Me.btnKeyPadUpper.Text = "^"
        Me.btnKeyPadUpper.UseVisualStyleBackColor = True
        '
        'btnKeyPadM
        '
        Me.btnKeyPadM.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadM.Location = New System.Drawing.Point(525, 226)
        Me.btnKeyPadM.Name = "btnKeyPadM"
        Me.btnKeyPadM.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadM.TabIndex = 16
        Me.btnKeyPadM.Text = "M"
        Me.btnKeyPadM.UseVisualStyleBackColor = True
        '
        'btnKeyPadN
        '
        Me.btnKeyPadN.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadN.Location = New System.Drawing.Point(444, 226)
        Me.btnKeyPadN.Name = "btnKeyPadN"
        Me.btnKeyPadN.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadN.TabIndex = 15
        Me.btnKeyPadN.Text = "N"
        Me.btnKeyPadN.UseVisualStyleBackColor = True
        '
        'btnKeyPadB
        '
        Me.btnKeyPadB.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadB.Location = New System.Drawing.Point(363, 226)
        Me.btnKeyPadB.Name = "btnKeyPadB"
        Me.btnKeyPadB.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadB.TabIndex = 14
        Me.btnKeyPadB.Text = "B"
        Me.btnKeyPadB.UseVisualStyleBackColor = True
        '
        'btnKeyPadV
        '
        Me.btnKeyPadV.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadV.Location = New System.Drawing.Point(282, 226)
        Me.btnKeyPadV.Name = "btnKeyPadV"
        Me.btnKeyPadV.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadV.TabIndex = 13
        Me.btnKeyPadV.Text = "V"
        Me.btnKeyPadV.UseVisualStyleBackColor = True
        '
        'btnKeyPadC
        '
        Me.btnKeyPadC.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadC.Location = New System.Drawing.Point(201, 226)
        Me.btnKeyPadC.Name = "btnKeyPadC"
        Me.btnKeyPadC.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadC.TabIndex = 12
        Me.btnKeyPadC.Text = "C"
        Me.btnKeyPadC.UseVisualStyleBackColor = True
        '
        'btnKeyPadX
        '
        Me.btnKeyPadX.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadX.Location = New System.Drawing.Point(120, 226)
        Me.btnKeyPadX.Name = "btnKeyPadX"
        Me.btnKeyPadX.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadX.TabIndex = 11
        Me.btnKeyPadX.Text = "X"
        Me.btnKeyPadX.UseVisualStyleBackColor = True
        '
        'btnKeyPadZ
        '
        Me.btnKeyPadZ.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadZ.Location = New System.Drawing.Point(39, 226)
        Me.btnKeyPadZ.Name = "btnKeyPadZ"
        Me.btnKeyPadZ.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadZ.TabIndex = 10
        Me.btnKeyPadZ.Text = "Z"
        Me.btnKeyPadZ.UseVisualStyleBackColor = True
        '
        'btnKeyPadL
        '
        Me.btnKeyPadL.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadL.Location = New System.Drawing.Point(667, 169)
        Me.btnKeyPadL.Name = "btnKeyPadL"
        Me.btnKeyPadL.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadL.TabIndex = 9
        Me.btnKeyPadL.Text = "L"
        Me.btnKeyPadL.UseVisualStyleBackColor = True
        '
        'btnKeyPadK
        '
        Me.btnKeyPadK.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadK.Location = New System.Drawing.Point(586, 169)
        Me.btnKeyPadK.Name = "btnKeyPadK"
        Me.btnKeyPadK.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadK.TabIndex = 8
        Me.btnKeyPadK.Text = "K"
        Me.btnKeyPadK.UseVisualStyleBackColor = True
        '
        'btnKeyPadJ
        '
        Me.btnKeyPadJ.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadJ.Location = New System.Drawing.Point(505, 169)
        Me.btnKeyPadJ.Name = "btnKeyPadJ"
        Me.btnKeyPadJ.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadJ.TabIndex = 7
        Me.btnKeyPadJ.Text = "J"
        Me.btnKeyPadJ.UseVisualStyleBackColor = True
        '
        'btnKeyPadH
        '
        Me.btnKeyPadH.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadH.Location = New System.Drawing.Point(424, 169)
        Me.btnKeyPadH.Name = "btnKeyPadH"
        Me.btnKeyPadH.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadH.TabIndex = 6
        Me.btnKeyPadH.Text = "H"
        Me.btnKeyPadH.UseVisualStyleBackColor = True
        '
        'btnKeyPadG
        '
        Me.btnKeyPadG.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadG.Location = New System.Drawing.Point(343, 169)
        Me.btnKeyPadG.Name = "btnKeyPadG"
        Me.btnKeyPadG.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadG.TabIndex = 5
        Me.btnKeyPadG.Text = "G"
        Me.btnKeyPadG.UseVisualStyleBackColor = True
        '
        'btnKeyPadF
        '
        Me.btnKeyPadF.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadF.Location = New System.Drawing.Point(262, 169)
        Me.btnKeyPadF.Name = "btnKeyPadF"
        Me.btnKeyPadF.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadF.TabIndex = 4
        Me.btnKeyPadF.Text = "F"
        Me.btnKeyPadF.UseVisualStyleBackColor = True
        '
        'btnKeyPadD
        '
        Me.btnKeyPadD.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadD.Location = New System.Drawing.Point(181, 169)
        Me.btnKeyPadD.Name = "btnKeyPadD"
        Me.btnKeyPadD.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadD.TabIndex = 3
        Me.btnKeyPadD.Text = "D"
        Me.btnKeyPadD.UseVisualStyleBackColor = True
        '
        'btnKeyPadS
        '
        Me.btnKeyPadS.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadS.Location = New System.Drawing.Point(100, 169)
        Me.btnKeyPadS.Name = "btnKeyPadS"
        Me.btnKeyPadS.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadS.TabIndex = 2
        Me.btnKeyPadS.Text = "S"
        Me.btnKeyPadS.UseVisualStyleBackColor = True
        '
        'btnKeyPadA
        '
        Me.btnKeyPadA.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyPadA.Location = New System.Drawing.Point(19, 169)
        Me.btnKeyPadA.Name = "btnKeyPadA"
        Me.btnKeyPadA.Size = New System.Drawing.Size(75, 51)
        Me.btnKeyPadA.TabIndex = 1
        Me.btnKeyPadA.Text = "A"
        Me.btnKeyPadA.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(6, 13)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(804, 36)
        Me.TextBox1.TabIndex = 0
        '
        'grpAboutSelected
        '
        Me.grpAboutSelected.Controls.Add(Me.Button35)
        Me.grpAboutSelected.Controls.Add(Me.TextBox2)
        Me.grpAboutSelected.Controls.Add(Me.lblGameTitle)
        Me.grpAboutSelected.Controls.Add(Me.Label1)
        Me.grpAboutSelected.Location = New System.Drawing.Point(1091, 4)
        Me.grpAboutSelected.Name = "grpAboutSelected"
        Me.grpAboutSelected.Size = New System.Drawing.Size(817, 719)
        Me.grpAboutSelected.TabIndex = 2
        Me.grpAboutSelected.TabStop = False
        Me.grpAboutSelected.Visible = False
        '
        'Button35
        '
        Me.Button35.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.Location = New System.Drawing.Point(625, 649)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(170, 55)
        Me.Button35.TabIndex = 3
        Me.Button35.Text = "Close Info Screen"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(23, 58)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(772, 574)
        Me.TextBox2.TabIndex = 2
        '
        'lblGameTitle
        '
        Me.lblGameTitle.AutoSize = True
        Me.lblGameTitle.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGameTitle.Location = New System.Drawing.Point(261, 16)
        Me.lblGameTitle.Name = "lblGameTitle"
        Me.lblGameTitle.Size = New System.Drawing.Size(0, 33)
        Me.lblGameTitle.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(249, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "About The Game:"
        '
        'ColorListBox1
        '
        Me.ColorListBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ColorListBox1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColorListBox1.FormattingEnabled = True
        Me.ColorListBox1.ImageWidth = 64
        Me.ColorListBox1.ItemHeight = 32
        Me.ColorListBox1.Location = New System.Drawing.Point(10, 10)
        Me.ColorListBox1.Name = "ColorListBox1"
        Me.ColorListBox1.SelectedItem = Nothing
        Me.ColorListBox1.Size = New System.Drawing.Size(1075, 1060)
        Me.ColorListBox1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(687, 283)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(123, 51)
        Me.Button1.TabIndex = 43
        Me.Button1.Text = "CLEAR"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1920, 1080)
        Me.Controls.Add(Me.grpAboutSelected)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ColorListBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpAboutSelected.ResumeLayout(False)
        Me.grpAboutSelected.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ColorListBox1 As ColorListBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btnKeyPadA As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents btnKeyPadPeriod As Button
    Friend WithEvents btnKeyPadSpace As Button
    Friend WithEvents btnKeyPadBS As Button
    Friend WithEvents btnKeyPad0 As Button
    Friend WithEvents btnKeyPad9 As Button
    Friend WithEvents btnKeyPad8 As Button
    Friend WithEvents btnKeyPad7 As Button
    Friend WithEvents btnKeyPad6 As Button
    Friend WithEvents btnKeyPad5 As Button
    Friend WithEvents btnKeyPad4 As Button
    Friend WithEvents btnKeyPad3 As Button
    Friend WithEvents btnKeyPad2 As Button
    Friend WithEvents btnKeyPad1 As Button
    Friend WithEvents btnKeyPadP As Button
    Friend WithEvents btnKeyPadO As Button
    Friend WithEvents btnKeyPadI As Button
    Friend WithEvents btnKeyPadU As Button
    Friend WithEvents btnKeyPadY As Button
    Friend WithEvents btnKeyPadT As Button
    Friend WithEvents btnKeyPadR As Button
    Friend WithEvents btnKeyPadE As Button
    Friend WithEvents btnKeyPadW As Button
    Friend WithEvents btnKeyPadQ As Button
    Friend WithEvents btnKeyPadUpper As Button
    Friend WithEvents btnKeyPadM As Button
    Friend WithEvents btnKeyPadN As Button
    Friend WithEvents btnKeyPadB As Button
    Friend WithEvents btnKeyPadV As Button
    Friend WithEvents btnKeyPadC As Button
    Friend WithEvents btnKeyPadX As Button
    Friend WithEvents btnKeyPadZ As Button
    Friend WithEvents btnKeyPadL As Button
    Friend WithEvents btnKeyPadK As Button
    Friend WithEvents btnKeyPadJ As Button
    Friend WithEvents btnKeyPadH As Button
    Friend WithEvents btnKeyPadG As Button
    Friend WithEvents btnKeyPadF As Button
    Friend WithEvents btnKeyPadD As Button
    Friend WithEvents btnKeyPadS As Button
    Friend WithEvents grpAboutSelected As GroupBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents lblGameTitle As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Button35 As Button
    Friend WithEvents Button1 As Button
End Class
