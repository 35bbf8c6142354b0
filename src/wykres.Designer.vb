<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wykres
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.B = New System.Windows.Forms.ComboBox()
        Me.A = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 600
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(368, 257)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(109, 22)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Przezroczystość"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.Black
        Me.ComboBox1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"30", "45", "60", "75", "90", "105", "120"})
        Me.ComboBox1.Location = New System.Drawing.Point(326, 258)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(42, 21)
        Me.ComboBox1.TabIndex = 1
        Me.ComboBox1.Text = "45"
        '
        'B
        '
        Me.B.BackColor = System.Drawing.Color.Black
        Me.B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B.ForeColor = System.Drawing.Color.Lime
        Me.B.FormattingEnabled = True
        Me.B.Items.AddRange(New Object() {"", "Prędkość (km/h)", "Temperatura płynu chłodniczego (*C)"})
        Me.B.Location = New System.Drawing.Point(200, 259)
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(121, 21)
        Me.B.TabIndex = 2
        '
        'A
        '
        Me.A.BackColor = System.Drawing.Color.Black
        Me.A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.A.ForeColor = System.Drawing.Color.Red
        Me.A.FormattingEnabled = True
        Me.A.Items.AddRange(New Object() {"RPM (1000xobr/min)"})
        Me.A.Location = New System.Drawing.Point(73, 259)
        Me.A.Name = "A"
        Me.A.Size = New System.Drawing.Size(121, 21)
        Me.A.TabIndex = 3
        '
        'wykres
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(479, 278)
        Me.Controls.Add(Me.A)
        Me.Controls.Add(Me.B)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button1)
        Me.DoubleBuffered = True
        Me.Name = "wykres"
        Me.ShowIcon = False
        Me.Text = "Wykres"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents B As System.Windows.Forms.ComboBox
    Friend WithEvents A As System.Windows.Forms.ComboBox
End Class
