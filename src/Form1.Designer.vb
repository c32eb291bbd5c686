Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.label1 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.comboBox1 = New System.Windows.Forms.ComboBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.comboBox3 = New System.Windows.Forms.ComboBox()
        Me.label4 = New System.Windows.Forms.Label()
        Me.comboBox4 = New System.Windows.Forms.ComboBox()
        Me.label5 = New System.Windows.Forms.Label()
        Me.comboBox5 = New System.Windows.Forms.ComboBox()
        Me.label6 = New System.Windows.Forms.Label()
        Me.comboBox2 = New System.Windows.Forms.ComboBox()
        Me.label7 = New System.Windows.Forms.Label()
        Me.comboBox6 = New System.Windows.Forms.ComboBox()
        Me.label8 = New System.Windows.Forms.Label()
        Me.Red = New System.Windows.Forms.ComboBox()
        Me.label9 = New System.Windows.Forms.Label()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.button1 = New System.Windows.Forms.Button()
        Me.richTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.pictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(12, 9)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(360, 23)
        Me.label1.TabIndex = 0
        Me.label1.Text = "Pick your hardware and settings, then make the config."
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(12, 43)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(130, 20)
        Me.label2.TabIndex = 1
        Me.label2.Text = "Video card:"
        '
        'comboBox1
        '
        Me.comboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBox1.Items.AddRange(New Object() {"Radeon x800/x700 256mb", "GeForce 6800 Ultra/GT", "Radeon x700 128mb/x600 256mb", "GeForce 6800/6600", "Other - 256mb or High end", "Radeon x600/9800", "GeForce FX 5950/5900", "Radeon 9800 128mb/9700 256mb", "GeForce FX 5700/5600", "Radeon 9700/9600", "GeForce FX 5500/5300/5200", "Radeon 9500", "GeForce4 TI 4800", "Radeon 9000", "GeForce4 TI 4200", "GeForce4 MX 440/420", "Radeon 8500", "Radeon 7500", "GeForce3", "GeForce2", "Radeon 7000", "Other - 64mb or less", "Other GeForce Less than 2", "Other Radeon Less than 7000", "Other - 128mb or Mid to High end", "Other - 128mb or Mid-range"})
        Me.comboBox1.Location = New System.Drawing.Point(150, 40)
        Me.comboBox1.Name = "comboBox1"
        Me.comboBox1.Size = New System.Drawing.Size(220, 21)
        Me.comboBox1.TabIndex = 2
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(12, 73)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(130, 20)
        Me.label3.TabIndex = 3
        Me.label3.Text = "CPU speed:"
        '
        'comboBox3
        '
        Me.comboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBox3.Items.AddRange(New Object() {">3 Ghz", "2.5-3 Ghz", "2.0-2.5 Ghz", "1.5-2.0 Ghz", "<1.5 Ghz"})
        Me.comboBox3.Location = New System.Drawing.Point(150, 70)
        Me.comboBox3.Name = "comboBox3"
        Me.comboBox3.Size = New System.Drawing.Size(220, 21)
        Me.comboBox3.TabIndex = 4
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(12, 103)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(130, 20)
        Me.label4.TabIndex = 5
        Me.label4.Text = "CPU brand:"
        '
        'comboBox4
        '
        Me.comboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBox4.Items.AddRange(New Object() {"Pentium 4", "Pentium 3", "Pentium 2", "Celeron", "Athlon", "Duron", "Other"})
        Me.comboBox4.Location = New System.Drawing.Point(150, 100)
        Me.comboBox4.Name = "comboBox4"
        Me.comboBox4.Size = New System.Drawing.Size(220, 21)
        Me.comboBox4.TabIndex = 6
        '
        'label5
        '
        Me.label5.Location = New System.Drawing.Point(12, 133)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(130, 20)
        Me.label5.TabIndex = 7
        Me.label5.Text = "RAM:"
        '
        'comboBox5
        '
        Me.comboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBox5.Items.AddRange(New Object() {">2 Gb", "1-2 Gb", "1024-512 mb", "256 - 128 mb", "< 128 mb"})
        Me.comboBox5.Location = New System.Drawing.Point(150, 130)
        Me.comboBox5.Name = "comboBox5"
        Me.comboBox5.Size = New System.Drawing.Size(220, 21)
        Me.comboBox5.TabIndex = 8
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(12, 163)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(130, 20)
        Me.label6.TabIndex = 9
        Me.label6.Text = "Settings for:"
        '
        'comboBox2
        '
        Me.comboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBox2.Items.AddRange(New Object() {"Performance", "Quality"})
        Me.comboBox2.Location = New System.Drawing.Point(150, 160)
        Me.comboBox2.Name = "comboBox2"
        Me.comboBox2.Size = New System.Drawing.Size(220, 21)
        Me.comboBox2.TabIndex = 10
        '
        'label7
        '
        Me.label7.Location = New System.Drawing.Point(12, 193)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(130, 20)
        Me.label7.TabIndex = 11
        Me.label7.Text = "Connection:"
        '
        'comboBox6
        '
        Me.comboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBox6.Items.AddRange(New Object() {"T3/T1>1mb", "Fast Cable", "Slow Cable", "DSL", "Dial-up"})
        Me.comboBox6.Location = New System.Drawing.Point(150, 190)
        Me.comboBox6.Name = "comboBox6"
        Me.comboBox6.Size = New System.Drawing.Size(220, 21)
        Me.comboBox6.TabIndex = 12
        '
        'label8
        '
        Me.label8.Location = New System.Drawing.Point(12, 223)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(130, 20)
        Me.label8.TabIndex = 13
        Me.label8.Text = "Crosshair colour:"
        '
        'Red
        '
        Me.Red.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Red.Items.AddRange(New Object() {"Red", "Yellow", "Blue", "Green", "Light Blue"})
        Me.Red.Location = New System.Drawing.Point(150, 220)
        Me.Red.Name = "Red"
        Me.Red.Size = New System.Drawing.Size(220, 21)
        Me.Red.TabIndex = 14
        '
        'label9
        '
        Me.label9.Location = New System.Drawing.Point(12, 253)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(130, 20)
        Me.label9.TabIndex = 15
        Me.label9.Text = "Player name:"
        '
        'textBox1
        '
        Me.textBox1.Location = New System.Drawing.Point(150, 250)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(220, 21)
        Me.textBox1.TabIndex = 16
        Me.textBox1.Text = "(Name)"
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(150, 285)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(220, 28)
        Me.button1.TabIndex = 17
        Me.button1.Text = "Make Config"
        '
        'richTextBox1
        '
        Me.richTextBox1.Location = New System.Drawing.Point(12, 325)
        Me.richTextBox1.Name = "richTextBox1"
        Me.richTextBox1.Size = New System.Drawing.Size(536, 263)
        Me.richTextBox1.TabIndex = 18
        Me.richTextBox1.Text = ""
        '
        'pictureBox1
        '
        Me.pictureBox1.Location = New System.Drawing.Point(390, 40)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(158, 110)
        Me.pictureBox1.TabIndex = 19
        Me.pictureBox1.TabStop = False
        '
        'pictureBox2
        '
        Me.pictureBox2.Location = New System.Drawing.Point(390, 160)
        Me.pictureBox2.Name = "pictureBox2"
        Me.pictureBox2.Size = New System.Drawing.Size(158, 110)
        Me.pictureBox2.TabIndex = 20
        Me.pictureBox2.TabStop = False
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(560, 600)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.comboBox1)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.comboBox3)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.comboBox4)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.comboBox5)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.comboBox2)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.comboBox6)
        Me.Controls.Add(Me.label8)
        Me.Controls.Add(Me.Red)
        Me.Controls.Add(Me.label9)
        Me.Controls.Add(Me.textBox1)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.richTextBox1)
        Me.Controls.Add(Me.pictureBox1)
        Me.Controls.Add(Me.pictureBox2)
        Me.Name = "Form1"
        Me.Text = "Config Maker"
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents button1 As System.Windows.Forms.Button
    Friend WithEvents richTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Red As System.Windows.Forms.ComboBox
    Friend WithEvents comboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents comboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents comboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents comboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents comboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents label9 As System.Windows.Forms.Label
    Friend WithEvents label2 As System.Windows.Forms.Label
    Friend WithEvents label8 As System.Windows.Forms.Label
    Friend WithEvents textBox1 As System.Windows.Forms.TextBox
    Friend WithEvents label7 As System.Windows.Forms.Label
    Friend WithEvents label3 As System.Windows.Forms.Label
    Friend WithEvents comboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents label6 As System.Windows.Forms.Label
    Friend WithEvents label5 As System.Windows.Forms.Label
    Friend WithEvents label4 As System.Windows.Forms.Label
End Class
