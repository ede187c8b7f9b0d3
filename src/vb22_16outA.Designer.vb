Namespace SScada
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vb22_16outA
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
        Me.components = New System.ComponentModel.Container()
        Me.cmdSaveAll = New System.Windows.Forms.Button()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtBaud = New System.Windows.Forms.TextBox()
        Me.txtCom = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmdOut16 = New System.Windows.Forms.Button()
        Me.cmdOut15 = New System.Windows.Forms.Button()
        Me.cmdOut14 = New System.Windows.Forms.Button()
        Me.cmdOut13 = New System.Windows.Forms.Button()
        Me.txtLabel16 = New System.Windows.Forms.TextBox()
        Me.txtLabel15 = New System.Windows.Forms.TextBox()
        Me.txtLabel14 = New System.Windows.Forms.TextBox()
        Me.txtLabel13 = New System.Windows.Forms.TextBox()
        Me.cmdOut12 = New System.Windows.Forms.Button()
        Me.cmdOut11 = New System.Windows.Forms.Button()
        Me.cmdOut10 = New System.Windows.Forms.Button()
        Me.cmdOut9 = New System.Windows.Forms.Button()
        Me.txtLabel12 = New System.Windows.Forms.TextBox()
        Me.txtLabel11 = New System.Windows.Forms.TextBox()
        Me.txtLabel10 = New System.Windows.Forms.TextBox()
        Me.txtLabel9 = New System.Windows.Forms.TextBox()
        Me.cmdOut8 = New System.Windows.Forms.Button()
        Me.cmdOut7 = New System.Windows.Forms.Button()
        Me.cmdOut6 = New System.Windows.Forms.Button()
        Me.cmdOut5 = New System.Windows.Forms.Button()
        Me.txtLabel8 = New System.Windows.Forms.TextBox()
        Me.txtLabel7 = New System.Windows.Forms.TextBox()
        Me.txtLabel6 = New System.Windows.Forms.TextBox()
        Me.txtLabel5 = New System.Windows.Forms.TextBox()
        Me.cmdOut4 = New System.Windows.Forms.Button()
        Me.txtLabel4 = New System.Windows.Forms.TextBox()
        Me.cmdOut3 = New System.Windows.Forms.Button()
        Me.txtLabel3 = New System.Windows.Forms.TextBox()
        Me.cmdOut2 = New System.Windows.Forms.Button()
        Me.txtLabel2 = New System.Windows.Forms.TextBox()
        Me.txtLabel1 = New System.Windows.Forms.TextBox()
        Me.cmdOut1 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdSaveAll
        '
        Me.cmdSaveAll.Location = New System.Drawing.Point(309, 12)
        Me.cmdSaveAll.Name = "cmdSaveAll"
        Me.cmdSaveAll.Size = New System.Drawing.Size(75, 23)
        Me.cmdSaveAll.TabIndex = 4
        Me.cmdSaveAll.Text = "Save All"
        Me.cmdSaveAll.UseVisualStyleBackColor = True
        '
        'SerialPort1
        '
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.SystemColors.Control
        Me.LblMsg.Location = New System.Drawing.Point(12, 17)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(285, 15)
        Me.LblMsg.TabIndex = 55
        Me.LblMsg.Text = "LblMsg"
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtBaud)
        Me.GroupBox1.Controls.Add(Me.txtCom)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 41)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(372, 47)
        Me.GroupBox1.TabIndex = 56
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "COM:     BAUD: "
        '
        'txtBaud
        '
        Me.txtBaud.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBaud.Location = New System.Drawing.Point(47, 19)
        Me.txtBaud.Name = "txtBaud"
        Me.txtBaud.Size = New System.Drawing.Size(50, 13)
        Me.txtBaud.TabIndex = 2
        Me.txtBaud.Text = "9600"
        Me.txtBaud.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCom
        '
        Me.txtCom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCom.Location = New System.Drawing.Point(6, 19)
        Me.txtCom.Name = "txtCom"
        Me.txtCom.Size = New System.Drawing.Size(35, 13)
        Me.txtCom.TabIndex = 1
        Me.txtCom.Text = "1"
        Me.txtCom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdOut16)
        Me.GroupBox2.Controls.Add(Me.cmdOut15)
        Me.GroupBox2.Controls.Add(Me.cmdOut14)
        Me.GroupBox2.Controls.Add(Me.cmdOut13)
        Me.GroupBox2.Controls.Add(Me.txtLabel16)
        Me.GroupBox2.Controls.Add(Me.txtLabel15)
        Me.GroupBox2.Controls.Add(Me.txtLabel14)
        Me.GroupBox2.Controls.Add(Me.txtLabel13)
        Me.GroupBox2.Controls.Add(Me.cmdOut12)
        Me.GroupBox2.Controls.Add(Me.cmdOut11)
        Me.GroupBox2.Controls.Add(Me.cmdOut10)
        Me.GroupBox2.Controls.Add(Me.cmdOut9)
        Me.GroupBox2.Controls.Add(Me.txtLabel12)
        Me.GroupBox2.Controls.Add(Me.txtLabel11)
        Me.GroupBox2.Controls.Add(Me.txtLabel10)
        Me.GroupBox2.Controls.Add(Me.txtLabel9)
        Me.GroupBox2.Controls.Add(Me.cmdOut8)
        Me.GroupBox2.Controls.Add(Me.cmdOut7)
        Me.GroupBox2.Controls.Add(Me.cmdOut6)
        Me.GroupBox2.Controls.Add(Me.cmdOut5)
        Me.GroupBox2.Controls.Add(Me.txtLabel8)
        Me.GroupBox2.Controls.Add(Me.txtLabel7)
        Me.GroupBox2.Controls.Add(Me.txtLabel6)
        Me.GroupBox2.Controls.Add(Me.txtLabel5)
        Me.GroupBox2.Controls.Add(Me.cmdOut4)
        Me.GroupBox2.Controls.Add(Me.txtLabel4)
        Me.GroupBox2.Controls.Add(Me.cmdOut3)
        Me.GroupBox2.Controls.Add(Me.txtLabel3)
        Me.GroupBox2.Controls.Add(Me.cmdOut2)
        Me.GroupBox2.Controls.Add(Me.txtLabel2)
        Me.GroupBox2.Controls.Add(Me.txtLabel1)
        Me.GroupBox2.Controls.Add(Me.cmdOut1)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(12, 94)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(372, 322)
        Me.GroupBox2.TabIndex = 61
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Outputs:"
        '
        'cmdOut16
        '
        Me.cmdOut16.BackColor = System.Drawing.Color.Silver
        Me.cmdOut16.Location = New System.Drawing.Point(287, 272)
        Me.cmdOut16.Name = "cmdOut16"
        Me.cmdOut16.Size = New System.Drawing.Size(75, 39)
        Me.cmdOut16.TabIndex = 94
        Me.cmdOut16.Text = "Out16"
        Me.cmdOut16.UseVisualStyleBackColor = False
        '
        'cmdOut15
        '
        Me.cmdOut15.BackColor = System.Drawing.Color.Silver
        Me.cmdOut15.Location = New System.Drawing.Point(193, 272)
        Me.cmdOut15.Name = "cmdOut15"
        Me.cmdOut15.Size = New System.Drawing.Size(75, 39)
        Me.cmdOut15.TabIndex = 93
        Me.cmdOut15.Text = "Out15"
        Me.cmdOut15.UseVisualStyleBackColor = False
        '
        'cmdOut14
        '
        Me.cmdOut14.BackColor = System.Drawing.Color.Silver
        Me.cmdOut14.Location = New System.Drawing.Point(100, 272)
        Me.cmdOut14.Name = "cmdOut14"
        Me.cmdOut14.Size = New System.Drawing.Size(75, 39)
        Me.cmdOut14.TabIndex = 92
        Me.cmdOut14.Text = "Out14"
        Me.cmdOut14.UseVisualStyleBackColor = False
        '
        'cmdOut13
        '
        Me.cmdOut13.BackColor = System.Drawing.Color.Silver
        Me.cmdOut13.Location = New System.Drawing.Point(6, 272)
        Me.cmdOut13.Name = "cmdOut13"
        Me.cmdOut13.Size = New System.Drawing.Size(75, 39)
        Me.cmdOut13.TabIndex = 91
        Me.cmdOut13.Text = "Out13"
        Me.cmdOut13.UseVisualStyleBackColor = False
        '
        'txtLabel16
        '
        Me.txtLabel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLabel16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel16.Location = New System.Drawing.Point(287, 253)
        Me.txtLabel16.Name = "txtLabel16"
        Me.txtLabel16.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel16.TabIndex = 90
        Me.txtLabel16.Text = "MyLabel16"
        Me.txtLabel16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLabel15
        '
        Me.txtLabel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLabel15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel15.Location = New System.Drawing.Point(193, 253)
        Me.txtLabel15.Name = "txtLabel15"
        Me.txtLabel15.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel15.TabIndex = 89
        Me.txtLabel15.Text = "MyLabel15"
        Me.txtLabel15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLabel14
        '
        Me.txtLabel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLabel14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel14.Location = New System.Drawing.Point(100, 253)
        Me.txtLabel14.Name = "txtLabel14"
        Me.txtLabel14.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel14.TabIndex = 88
        Me.txtLabel14.Text = "MyLabel14"
        Me.txtLabel14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLabel13
        '
        Me.txtLabel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLabel13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel13.Location = New System.Drawing.Point(6, 253)
        Me.txtLabel13.Name = "txtLabel13"
        Me.txtLabel13.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel13.TabIndex = 87
        Me.txtLabel13.Text = "MyLabel13"
        Me.txtLabel13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdOut12
        '
        Me.cmdOut12.BackColor = System.Drawing.Color.Silver
        Me.cmdOut12.Location = New System.Drawing.Point(287, 199)
        Me.cmdOut12.Name = "cmdOut12"
        Me.cmdOut12.Size = New System.Drawing.Size(75, 39)
        Me.cmdOut12.TabIndex = 86
        Me.cmdOut12.Text = "Out12"
        Me.cmdOut12.UseVisualStyleBackColor = False
        '
        'cmdOut11
        '
        Me.cmdOut11.BackColor = System.Drawing.Color.Silver
        Me.cmdOut11.Location = New System.Drawing.Point(193, 199)
        Me.cmdOut11.Name = "cmdOut11"
        Me.cmdOut11.Size = New System.Drawing.Size(75, 39)
        Me.cmdOut11.TabIndex = 85
        Me.cmdOut11.Text = "Out11"
        Me.cmdOut11.UseVisualStyleBackColor = False
        '
        'cmdOut10
        '
        Me.cmdOut10.BackColor = System.Drawing.Color.Silver
        Me.cmdOut10.Location = New System.Drawing.Point(100, 199)
        Me.cmdOut10.Name = "cmdOut10"
        Me.cmdOut10.Size = New System.Drawing.Size(75, 39)
        Me.cmdOut10.TabIndex = 84
        Me.cmdOut10.Text = "Out10"
        Me.cmdOut10.UseVisualStyleBackColor = False
        '
        'cmdOut9
        '
        Me.cmdOut9.BackColor = System.Drawing.Color.Silver
        Me.cmdOut9.Location = New System.Drawing.Point(6, 199)
        Me.cmdOut9.Name = "cmdOut9"
        Me.cmdOut9.Size = New System.Drawing.Size(75, 39)
        Me.cmdOut9.TabIndex = 83
        Me.cmdOut9.Text = "Out9"
        Me.cmdOut9.UseVisualStyleBackColor = False
        '
        'txtLabel12
        '
        Me.txtLabel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLabel12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel12.Location = New System.Drawing.Point(287, 180)
        Me.txtLabel12.Name = "txtLabel12"
        Me.txtLabel12.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel12.TabIndex = 82
        Me.txtLabel12.Text = "MyLabel12"
        Me.txtLabel12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLabel11
        '
        Me.txtLabel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLabel11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel11.Location = New System.Drawing.Point(193, 180)
        Me.txtLabel11.Name = "txtLabel11"
        Me.txtLabel11.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel11.TabIndex = 81
        Me.txtLabel11.Text = "MyLabel11"
        Me.txtLabel11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLabel10
        '
        Me.txtLabel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLabel10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel10.Location = New System.Drawing.Point(100, 180)
        Me.txtLabel10.Name = "txtLabel10"
        Me.txtLabel10.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel10.TabIndex = 80
        Me.txtLabel10.Text = "MyLabel10"
        Me.txtLabel10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLabel9
        '
        Me.txtLabel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLabel9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel9.Location = New System.Drawing.Point(6, 180)
        Me.txtLabel9.Name = "txtLabel9"
        Me.txtLabel9.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel9.TabIndex = 79
        Me.txtLabel9.Text = "MyLabel9"
        Me.txtLabel9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdOut8
        '
        Me.cmdOut8.BackColor = System.Drawing.Color.Silver
        Me.cmdOut8.Location = New System.Drawing.Point(287, 126)
        Me.cmdOut8.Name = "cmdOut8"
        Me.cmdOut8.Size = New System.Drawing.Size(75, 39)
        Me.cmdOut8.TabIndex = 78
        Me.cmdOut8.Text = "Out8"
        Me.cmdOut8.UseVisualStyleBackColor = False
        '
        'cmdOut7
        '
        Me.cmdOut7.BackColor = System.Drawing.Color.Silver
        Me.cmdOut7.Location = New System.Drawing.Point(193, 126)
        Me.cmdOut7.Name = "cmdOut7"
        Me.cmdOut7.Size = New System.Drawing.Size(75, 39)
        Me.cmdOut7.TabIndex = 77
        Me.cmdOut7.Text = "Out7"
        Me.cmdOut7.UseVisualStyleBackColor = False
        '
        'cmdOut6
        '
        Me.cmdOut6.BackColor = System.Drawing.Color.Silver
        Me.cmdOut6.Location = New System.Drawing.Point(100, 126)
        Me.cmdOut6.Name = "cmdOut6"
        Me.cmdOut6.Size = New System.Drawing.Size(75, 39)
        Me.cmdOut6.TabIndex = 76
        Me.cmdOut6.Text = "Out6"
        Me.cmdOut6.UseVisualStyleBackColor = False
        '
        'cmdOut5
        '
        Me.cmdOut5.BackColor = System.Drawing.Color.Silver
        Me.cmdOut5.Location = New System.Drawing.Point(6, 126)
        Me.cmdOut5.Name = "cmdOut5"
        Me.cmdOut5.Size = New System.Drawing.Size(75, 39)
        Me.cmdOut5.TabIndex = 75
        Me.cmdOut5.Text = "Out5"
        Me.cmdOut5.UseVisualStyleBackColor = False
        '
        'txtLabel8
        '
        Me.txtLabel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLabel8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel8.Location = New System.Drawing.Point(287, 107)
        Me.txtLabel8.Name = "txtLabel8"
        Me.txtLabel8.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel8.TabIndex = 74
        Me.txtLabel8.Text = "MyLabel8"
        Me.txtLabel8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLabel7
        '
        Me.txtLabel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLabel7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel7.Location = New System.Drawing.Point(193, 107)
        Me.txtLabel7.Name = "txtLabel7"
        Me.txtLabel7.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel7.TabIndex = 73
        Me.txtLabel7.Text = "MyLabel7"
        Me.txtLabel7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLabel6
        '
        Me.txtLabel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLabel6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel6.Location = New System.Drawing.Point(100, 107)
        Me.txtLabel6.Name = "txtLabel6"
        Me.txtLabel6.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel6.TabIndex = 72
        Me.txtLabel6.Text = "MyLabel6"
        Me.txtLabel6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLabel5
        '
        Me.txtLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLabel5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel5.Location = New System.Drawing.Point(6, 107)
        Me.txtLabel5.Name = "txtLabel5"
        Me.txtLabel5.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel5.TabIndex = 71
        Me.txtLabel5.Text = "MyLabel5"
        Me.txtLabel5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdOut4
        '
        Me.cmdOut4.BackColor = System.Drawing.Color.Silver
        Me.cmdOut4.Location = New System.Drawing.Point(287, 52)
        Me.cmdOut4.Name = "cmdOut4"
        Me.cmdOut4.Size = New System.Drawing.Size(75, 39)
        Me.cmdOut4.TabIndex = 70
        Me.cmdOut4.Text = "Out4"
        Me.cmdOut4.UseVisualStyleBackColor = False
        '
        'txtLabel4
        '
        Me.txtLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLabel4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel4.Location = New System.Drawing.Point(287, 33)
        Me.txtLabel4.Name = "txtLabel4"
        Me.txtLabel4.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel4.TabIndex = 69
        Me.txtLabel4.Text = "MyLabel4"
        Me.txtLabel4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdOut3
        '
        Me.cmdOut3.BackColor = System.Drawing.Color.Silver
        Me.cmdOut3.Location = New System.Drawing.Point(193, 52)
        Me.cmdOut3.Name = "cmdOut3"
        Me.cmdOut3.Size = New System.Drawing.Size(75, 39)
        Me.cmdOut3.TabIndex = 68
        Me.cmdOut3.Text = "Out3"
        Me.cmdOut3.UseVisualStyleBackColor = False
        '
        'txtLabel3
        '
        Me.txtLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLabel3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel3.Location = New System.Drawing.Point(193, 33)
        Me.txtLabel3.Name = "txtLabel3"
        Me.txtLabel3.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel3.TabIndex = 67
        Me.txtLabel3.Text = "MyLabel3"
        Me.txtLabel3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdOut2
        '
        Me.cmdOut2.BackColor = System.Drawing.Color.Silver
        Me.cmdOut2.Location = New System.Drawing.Point(100, 52)
        Me.cmdOut2.Name = "cmdOut2"
        Me.cmdOut2.Size = New System.Drawing.Size(75, 39)
        Me.cmdOut2.TabIndex = 66
        Me.cmdOut2.Text = "Out2"
        Me.cmdOut2.UseVisualStyleBackColor = False
        '
        'txtLabel2
        '
        Me.txtLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLabel2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel2.Location = New System.Drawing.Point(100, 33)
        Me.txtLabel2.Name = "txtLabel2"
        Me.txtLabel2.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel2.TabIndex = 65
        Me.txtLabel2.Text = "MyLabel2"
        Me.txtLabel2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLabel1
        '
        Me.txtLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLabel1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel1.Location = New System.Drawing.Point(6, 33)
        Me.txtLabel1.Name = "txtLabel1"
        Me.txtLabel1.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel1.TabIndex = 64
        Me.txtLabel1.Text = "MyLabel1"
        Me.txtLabel1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdOut1
        '
        Me.cmdOut1.BackColor = System.Drawing.Color.Silver
        Me.cmdOut1.Location = New System.Drawing.Point(6, 52)
        Me.cmdOut1.Name = "cmdOut1"
        Me.cmdOut1.Size = New System.Drawing.Size(75, 39)
        Me.cmdOut1.TabIndex = 6
        Me.cmdOut1.Text = "Out1"
        Me.cmdOut1.UseVisualStyleBackColor = False
        '
        'vb22_16outA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(391, 422)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.cmdSaveAll)
        Me.Name = "vb22_16outA"
        Me.Text = "Form1_4out"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdSaveAll As System.Windows.Forms.Button
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents LblMsg As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtBaud As System.Windows.Forms.TextBox
    Friend WithEvents txtCom As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdOut4 As System.Windows.Forms.Button
    Friend WithEvents txtLabel4 As System.Windows.Forms.TextBox
    Friend WithEvents cmdOut3 As System.Windows.Forms.Button
    Friend WithEvents txtLabel3 As System.Windows.Forms.TextBox
    Friend WithEvents cmdOut2 As System.Windows.Forms.Button
    Friend WithEvents txtLabel2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLabel1 As System.Windows.Forms.TextBox
    Friend WithEvents cmdOut1 As System.Windows.Forms.Button
    Friend WithEvents txtLabel8 As System.Windows.Forms.TextBox
    Friend WithEvents txtLabel7 As System.Windows.Forms.TextBox
    Friend WithEvents txtLabel6 As System.Windows.Forms.TextBox
    Friend WithEvents txtLabel5 As System.Windows.Forms.TextBox
    Friend WithEvents cmdOut8 As System.Windows.Forms.Button
    Friend WithEvents cmdOut7 As System.Windows.Forms.Button
    Friend WithEvents cmdOut6 As System.Windows.Forms.Button
    Friend WithEvents cmdOut5 As System.Windows.Forms.Button
    Friend WithEvents cmdOut9 As System.Windows.Forms.Button
    Friend WithEvents txtLabel12 As System.Windows.Forms.TextBox
    Friend WithEvents txtLabel11 As System.Windows.Forms.TextBox
    Friend WithEvents txtLabel10 As System.Windows.Forms.TextBox
    Friend WithEvents txtLabel9 As System.Windows.Forms.TextBox
    Friend WithEvents cmdOut12 As System.Windows.Forms.Button
    Friend WithEvents cmdOut11 As System.Windows.Forms.Button
    Friend WithEvents cmdOut10 As System.Windows.Forms.Button
    Friend WithEvents cmdOut16 As System.Windows.Forms.Button
    Friend WithEvents cmdOut15 As System.Windows.Forms.Button
    Friend WithEvents cmdOut14 As System.Windows.Forms.Button
    Friend WithEvents cmdOut13 As System.Windows.Forms.Button
    Friend WithEvents txtLabel16 As System.Windows.Forms.TextBox
    Friend WithEvents txtLabel15 As System.Windows.Forms.TextBox
    Friend WithEvents txtLabel14 As System.Windows.Forms.TextBox
    Friend WithEvents txtLabel13 As System.Windows.Forms.TextBox

End Class
End Namespace
