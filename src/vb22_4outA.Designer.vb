Namespace SScada
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vb22_4outA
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
        Me.GroupBox2.Size = New System.Drawing.Size(372, 100)
        Me.GroupBox2.TabIndex = 61
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Outputs:"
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
        'vb22_4outA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(391, 201)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.cmdSaveAll)
        Me.Name = "vb22_4outA"
        Me.Text = "Form1_4out"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdSaveAll As Button
    Friend WithEvents SerialPort1 As IO.Ports.SerialPort
    Friend WithEvents LblMsg As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txtBaud As TextBox
    Friend WithEvents txtCom As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents cmdOut4 As Button
    Friend WithEvents txtLabel4 As TextBox
    Friend WithEvents cmdOut3 As Button
    Friend WithEvents txtLabel3 As TextBox
    Friend WithEvents cmdOut2 As Button
    Friend WithEvents txtLabel2 As TextBox
    Friend WithEvents txtLabel1 As TextBox
    Friend WithEvents cmdOut1 As Button
End Class
End Namespace
