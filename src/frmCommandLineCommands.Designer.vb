<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCommandLineCommands
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCommandLineCommands))
        Me.btnCLCOK = New System.Windows.Forms.Button()
        Me.cb1 = New System.Windows.Forms.CheckBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.tbCLC1 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.tbCLC2 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.tbCLC4 = New System.Windows.Forms.TextBox()
        Me.tbCLC5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.tbCLC3 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'btnCLCOK
        '
        Me.btnCLCOK.Location = New System.Drawing.Point(307, 233)
        Me.btnCLCOK.Name = "btnCLCOK"
        Me.btnCLCOK.Size = New System.Drawing.Size(75, 23)
        Me.btnCLCOK.TabIndex = 1
        Me.btnCLCOK.Text = "OK"
        Me.btnCLCOK.UseVisualStyleBackColor = True
        '
        'cb1
        '
        Me.cb1.AutoSize = True
        Me.cb1.Location = New System.Drawing.Point(-39, 126)
        Me.cb1.Name = "cb1"
        Me.cb1.Size = New System.Drawing.Size(15, 14)
        Me.cb1.TabIndex = 244
        Me.cb1.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox2.Location = New System.Drawing.Point(114, 0)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(280, 20)
        Me.TextBox2.TabIndex = 243
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "Discription"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(115, 20)
        Me.TextBox1.TabIndex = 242
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "Command"
        '
        'tbCLC1
        '
        Me.tbCLC1.BackColor = System.Drawing.SystemColors.Window
        Me.tbCLC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCLC1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbCLC1.Location = New System.Drawing.Point(0, 19)
        Me.tbCLC1.Name = "tbCLC1"
        Me.tbCLC1.ReadOnly = True
        Me.tbCLC1.Size = New System.Drawing.Size(115, 20)
        Me.tbCLC1.TabIndex = 241
        Me.tbCLC1.TabStop = False
        Me.tbCLC1.Text = "-dev"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox3.Location = New System.Drawing.Point(114, 19)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(280, 20)
        Me.TextBox3.TabIndex = 241
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "Enable developer mode"
        '
        'tbCLC2
        '
        Me.tbCLC2.BackColor = System.Drawing.SystemColors.Window
        Me.tbCLC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCLC2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbCLC2.Location = New System.Drawing.Point(0, 38)
        Me.tbCLC2.Name = "tbCLC2"
        Me.tbCLC2.ReadOnly = True
        Me.tbCLC2.Size = New System.Drawing.Size(115, 20)
        Me.tbCLC2.TabIndex = 241
        Me.tbCLC2.TabStop = False
        Me.tbCLC2.Text = "-console"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox4.Location = New System.Drawing.Point(114, 38)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(280, 20)
        Me.TextBox4.TabIndex = 241
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "Enable console"
        '
        'tbCLC4
        '
        Me.tbCLC4.BackColor = System.Drawing.SystemColors.Window
        Me.tbCLC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCLC4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbCLC4.Location = New System.Drawing.Point(0, 76)
        Me.tbCLC4.Name = "tbCLC4"
        Me.tbCLC4.ReadOnly = True
        Me.tbCLC4.Size = New System.Drawing.Size(115, 20)
        Me.tbCLC4.TabIndex = 241
        Me.tbCLC4.TabStop = False
        Me.tbCLC4.Text = "-nointro"
        '
        'tbCLC5
        '
        Me.tbCLC5.BackColor = System.Drawing.SystemColors.Window
        Me.tbCLC5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCLC5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbCLC5.Location = New System.Drawing.Point(0, 95)
        Me.tbCLC5.Name = "tbCLC5"
        Me.tbCLC5.ReadOnly = True
        Me.tbCLC5.Size = New System.Drawing.Size(115, 20)
        Me.tbCLC5.TabIndex = 241
        Me.tbCLC5.TabStop = False
        Me.tbCLC5.Text = "-window"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox6.Location = New System.Drawing.Point(114, 76)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(280, 20)
        Me.TextBox6.TabIndex = 241
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = "Skip the intro movies"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox7.Location = New System.Drawing.Point(114, 95)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(280, 20)
        Me.TextBox7.TabIndex = 241
        Me.TextBox7.TabStop = False
        Me.TextBox7.Text = "Run Half-Life windowed"
        '
        'tbCLC3
        '
        Me.tbCLC3.BackColor = System.Drawing.SystemColors.Window
        Me.tbCLC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCLC3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbCLC3.Location = New System.Drawing.Point(0, 57)
        Me.tbCLC3.Name = "tbCLC3"
        Me.tbCLC3.ReadOnly = True
        Me.tbCLC3.Size = New System.Drawing.Size(115, 20)
        Me.tbCLC3.TabIndex = 241
        Me.tbCLC3.TabStop = False
        Me.tbCLC3.Text = "-32bpp"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox5.Location = New System.Drawing.Point(114, 57)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(280, 20)
        Me.TextBox5.TabIndex = 241
        Me.TextBox5.TabStop = False
        Me.TextBox5.Text = "Force Half-Life to run in 32-bit color mode"
        '
        'frmCommandLineCommands
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 268)
        Me.Controls.Add(Me.cb1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.tbCLC3)
        Me.Controls.Add(Me.tbCLC5)
        Me.Controls.Add(Me.tbCLC4)
        Me.Controls.Add(Me.tbCLC2)
        Me.Controls.Add(Me.tbCLC1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btnCLCOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCommandLineCommands"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Command Line Commands"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCLCOK As System.Windows.Forms.Button
    Friend WithEvents cb1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents tbCLC1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents tbCLC2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents tbCLC4 As System.Windows.Forms.TextBox
    Friend WithEvents tbCLC5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents tbCLC3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
End Class
