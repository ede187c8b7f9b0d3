Namespace SScada
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vb22_8avA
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
        Me.cmdRead = New System.Windows.Forms.Button()
        Me.lblV08 = New System.Windows.Forms.Label()
        Me.lblV07 = New System.Windows.Forms.Label()
        Me.lblV06 = New System.Windows.Forms.Label()
        Me.lblV05 = New System.Windows.Forms.Label()
        Me.lblV04 = New System.Windows.Forms.Label()
        Me.lblV03 = New System.Windows.Forms.Label()
        Me.lblV02 = New System.Windows.Forms.Label()
        Me.lblV01 = New System.Windows.Forms.Label()
        Me.txtLabel8 = New System.Windows.Forms.TextBox()
        Me.txtLabel7 = New System.Windows.Forms.TextBox()
        Me.txtLabel6 = New System.Windows.Forms.TextBox()
        Me.txtLabel5 = New System.Windows.Forms.TextBox()
        Me.txtLabel4 = New System.Windows.Forms.TextBox()
        Me.txtLabel3 = New System.Windows.Forms.TextBox()
        Me.txtLabel2 = New System.Windows.Forms.TextBox()
        Me.txtLabel1 = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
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
        Me.GroupBox2.Controls.Add(Me.cmdRead)
        Me.GroupBox2.Controls.Add(Me.lblV08)
        Me.GroupBox2.Controls.Add(Me.lblV07)
        Me.GroupBox2.Controls.Add(Me.lblV06)
        Me.GroupBox2.Controls.Add(Me.lblV05)
        Me.GroupBox2.Controls.Add(Me.lblV04)
        Me.GroupBox2.Controls.Add(Me.lblV03)
        Me.GroupBox2.Controls.Add(Me.lblV02)
        Me.GroupBox2.Controls.Add(Me.lblV01)
        Me.GroupBox2.Controls.Add(Me.txtLabel8)
        Me.GroupBox2.Controls.Add(Me.txtLabel7)
        Me.GroupBox2.Controls.Add(Me.txtLabel6)
        Me.GroupBox2.Controls.Add(Me.txtLabel5)
        Me.GroupBox2.Controls.Add(Me.txtLabel4)
        Me.GroupBox2.Controls.Add(Me.txtLabel3)
        Me.GroupBox2.Controls.Add(Me.txtLabel2)
        Me.GroupBox2.Controls.Add(Me.txtLabel1)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(12, 94)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(372, 209)
        Me.GroupBox2.TabIndex = 61
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Val:"
        '
        'cmdRead
        '
        Me.cmdRead.Location = New System.Drawing.Point(287, 176)
        Me.cmdRead.Name = "cmdRead"
        Me.cmdRead.Size = New System.Drawing.Size(75, 23)
        Me.cmdRead.TabIndex = 108
        Me.cmdRead.Text = "Start"
        Me.cmdRead.UseVisualStyleBackColor = True
        '
        'lblV08
        '
        Me.lblV08.BackColor = System.Drawing.Color.Black
        Me.lblV08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblV08.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV08.ForeColor = System.Drawing.Color.Yellow
        Me.lblV08.Location = New System.Drawing.Point(287, 123)
        Me.lblV08.Name = "lblV08"
        Me.lblV08.Size = New System.Drawing.Size(75, 26)
        Me.lblV08.TabIndex = 99
        Me.lblV08.Text = "-"
        Me.lblV08.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblV07
        '
        Me.lblV07.BackColor = System.Drawing.Color.Black
        Me.lblV07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblV07.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV07.ForeColor = System.Drawing.Color.Lime
        Me.lblV07.Location = New System.Drawing.Point(193, 123)
        Me.lblV07.Name = "lblV07"
        Me.lblV07.Size = New System.Drawing.Size(75, 26)
        Me.lblV07.TabIndex = 98
        Me.lblV07.Text = "-"
        Me.lblV07.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblV06
        '
        Me.lblV06.BackColor = System.Drawing.Color.Black
        Me.lblV06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblV06.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV06.ForeColor = System.Drawing.Color.Aqua
        Me.lblV06.Location = New System.Drawing.Point(100, 123)
        Me.lblV06.Name = "lblV06"
        Me.lblV06.Size = New System.Drawing.Size(75, 26)
        Me.lblV06.TabIndex = 97
        Me.lblV06.Text = "-"
        Me.lblV06.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblV05
        '
        Me.lblV05.BackColor = System.Drawing.Color.Black
        Me.lblV05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblV05.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV05.ForeColor = System.Drawing.Color.Red
        Me.lblV05.Location = New System.Drawing.Point(6, 123)
        Me.lblV05.Name = "lblV05"
        Me.lblV05.Size = New System.Drawing.Size(75, 26)
        Me.lblV05.TabIndex = 96
        Me.lblV05.Text = "-"
        Me.lblV05.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblV04
        '
        Me.lblV04.BackColor = System.Drawing.Color.Black
        Me.lblV04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblV04.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV04.ForeColor = System.Drawing.Color.Yellow
        Me.lblV04.Location = New System.Drawing.Point(287, 49)
        Me.lblV04.Name = "lblV04"
        Me.lblV04.Size = New System.Drawing.Size(75, 26)
        Me.lblV04.TabIndex = 95
        Me.lblV04.Text = "-"
        Me.lblV04.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblV03
        '
        Me.lblV03.BackColor = System.Drawing.Color.Black
        Me.lblV03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblV03.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV03.ForeColor = System.Drawing.Color.Lime
        Me.lblV03.Location = New System.Drawing.Point(193, 49)
        Me.lblV03.Name = "lblV03"
        Me.lblV03.Size = New System.Drawing.Size(75, 26)
        Me.lblV03.TabIndex = 94
        Me.lblV03.Text = "-"
        Me.lblV03.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblV02
        '
        Me.lblV02.BackColor = System.Drawing.Color.Black
        Me.lblV02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblV02.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV02.ForeColor = System.Drawing.Color.Aqua
        Me.lblV02.Location = New System.Drawing.Point(100, 49)
        Me.lblV02.Name = "lblV02"
        Me.lblV02.Size = New System.Drawing.Size(75, 26)
        Me.lblV02.TabIndex = 93
        Me.lblV02.Text = "-"
        Me.lblV02.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblV01
        '
        Me.lblV01.BackColor = System.Drawing.Color.Black
        Me.lblV01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblV01.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV01.ForeColor = System.Drawing.Color.Red
        Me.lblV01.Location = New System.Drawing.Point(6, 49)
        Me.lblV01.Name = "lblV01"
        Me.lblV01.Size = New System.Drawing.Size(75, 26)
        Me.lblV01.TabIndex = 92
        Me.lblV01.Text = "-"
        Me.lblV01.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtLabel8
        '
        Me.txtLabel8.BackColor = System.Drawing.Color.White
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
        Me.txtLabel7.BackColor = System.Drawing.Color.White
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
        Me.txtLabel6.BackColor = System.Drawing.Color.White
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
        Me.txtLabel5.BackColor = System.Drawing.Color.White
        Me.txtLabel5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel5.Location = New System.Drawing.Point(6, 107)
        Me.txtLabel5.Name = "txtLabel5"
        Me.txtLabel5.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel5.TabIndex = 71
        Me.txtLabel5.Text = "MyLabel5"
        Me.txtLabel5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLabel4
        '
        Me.txtLabel4.BackColor = System.Drawing.Color.White
        Me.txtLabel4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel4.Location = New System.Drawing.Point(287, 33)
        Me.txtLabel4.Name = "txtLabel4"
        Me.txtLabel4.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel4.TabIndex = 69
        Me.txtLabel4.Text = "MyLabel4"
        Me.txtLabel4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLabel3
        '
        Me.txtLabel3.BackColor = System.Drawing.Color.White
        Me.txtLabel3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel3.Location = New System.Drawing.Point(193, 33)
        Me.txtLabel3.Name = "txtLabel3"
        Me.txtLabel3.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel3.TabIndex = 67
        Me.txtLabel3.Text = "MyLabel3"
        Me.txtLabel3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLabel2
        '
        Me.txtLabel2.BackColor = System.Drawing.Color.White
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
        Me.txtLabel1.BackColor = System.Drawing.Color.White
        Me.txtLabel1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLabel1.Location = New System.Drawing.Point(6, 33)
        Me.txtLabel1.Name = "txtLabel1"
        Me.txtLabel1.Size = New System.Drawing.Size(75, 13)
        Me.txtLabel1.TabIndex = 64
        Me.txtLabel1.Text = "MyLabel1"
        Me.txtLabel1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'vb22_8avA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(393, 308)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.cmdSaveAll)
        Me.Name = "vb22_8avA"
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
    Friend WithEvents txtLabel4 As System.Windows.Forms.TextBox
    Friend WithEvents txtLabel3 As System.Windows.Forms.TextBox
    Friend WithEvents txtLabel2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLabel1 As System.Windows.Forms.TextBox
    Friend WithEvents txtLabel8 As System.Windows.Forms.TextBox
    Friend WithEvents txtLabel7 As System.Windows.Forms.TextBox
    Friend WithEvents txtLabel6 As System.Windows.Forms.TextBox
    Friend WithEvents txtLabel5 As System.Windows.Forms.TextBox
    Friend WithEvents lblV01 As System.Windows.Forms.Label
    Friend WithEvents lblV04 As System.Windows.Forms.Label
    Friend WithEvents lblV03 As System.Windows.Forms.Label
    Friend WithEvents lblV02 As System.Windows.Forms.Label
    Friend WithEvents lblV08 As System.Windows.Forms.Label
    Friend WithEvents lblV07 As System.Windows.Forms.Label
    Friend WithEvents lblV06 As System.Windows.Forms.Label
    Friend WithEvents lblV05 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents cmdRead As System.Windows.Forms.Button

End Class
End Namespace
