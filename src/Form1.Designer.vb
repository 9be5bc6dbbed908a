<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.OneButton = New System.Windows.Forms.Button
        Me.ZeroButton = New System.Windows.Forms.Button
        Me.TwoButton = New System.Windows.Forms.Button
        Me.PointButton = New System.Windows.Forms.Button
        Me.EqualsButton = New System.Windows.Forms.Button
        Me.ThreeButton = New System.Windows.Forms.Button
        Me.PlusButton = New System.Windows.Forms.Button
        Me.FourButton = New System.Windows.Forms.Button
        Me.EightButton = New System.Windows.Forms.Button
        Me.SixButton = New System.Windows.Forms.Button
        Me.FiveButton = New System.Windows.Forms.Button
        Me.MinusButton = New System.Windows.Forms.Button
        Me.TimesButton = New System.Windows.Forms.Button
        Me.BackspaceButton = New System.Windows.Forms.Button
        Me.NineButton = New System.Windows.Forms.Button
        Me.SevenButton = New System.Windows.Forms.Button
        Me.MenuButton = New System.Windows.Forms.Button
        Me.ClearButton = New System.Windows.Forms.Button
        Me.DivideButton = New System.Windows.Forms.Button
        Me.Display = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'OneButton
        '
        Me.OneButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OneButton.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular)
        Me.OneButton.ForeColor = System.Drawing.Color.White
        Me.OneButton.Location = New System.Drawing.Point(4, 550)
        Me.OneButton.Name = "OneButton"
        Me.OneButton.Size = New System.Drawing.Size(115, 115)
        Me.OneButton.TabIndex = 0
        Me.OneButton.Text = "1"
        '
        'ZeroButton
        '
        Me.ZeroButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ZeroButton.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular)
        Me.ZeroButton.ForeColor = System.Drawing.Color.White
        Me.ZeroButton.Location = New System.Drawing.Point(4, 671)
        Me.ZeroButton.Name = "ZeroButton"
        Me.ZeroButton.Size = New System.Drawing.Size(236, 115)
        Me.ZeroButton.TabIndex = 1
        Me.ZeroButton.Text = "0"
        '
        'TwoButton
        '
        Me.TwoButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TwoButton.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular)
        Me.TwoButton.ForeColor = System.Drawing.Color.White
        Me.TwoButton.Location = New System.Drawing.Point(125, 550)
        Me.TwoButton.Name = "TwoButton"
        Me.TwoButton.Size = New System.Drawing.Size(115, 115)
        Me.TwoButton.TabIndex = 2
        Me.TwoButton.Text = "2"
        '
        'PointButton
        '
        Me.PointButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PointButton.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular)
        Me.PointButton.ForeColor = System.Drawing.Color.White
        Me.PointButton.Location = New System.Drawing.Point(246, 671)
        Me.PointButton.Name = "PointButton"
        Me.PointButton.Size = New System.Drawing.Size(115, 115)
        Me.PointButton.TabIndex = 3
        Me.PointButton.Text = "."
        '
        'EqualsButton
        '
        Me.EqualsButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EqualsButton.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular)
        Me.EqualsButton.ForeColor = System.Drawing.Color.White
        Me.EqualsButton.Location = New System.Drawing.Point(362, 671)
        Me.EqualsButton.Name = "EqualsButton"
        Me.EqualsButton.Size = New System.Drawing.Size(115, 115)
        Me.EqualsButton.TabIndex = 4
        Me.EqualsButton.Text = "="
        '
        'ThreeButton
        '
        Me.ThreeButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ThreeButton.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular)
        Me.ThreeButton.ForeColor = System.Drawing.Color.White
        Me.ThreeButton.Location = New System.Drawing.Point(246, 550)
        Me.ThreeButton.Name = "ThreeButton"
        Me.ThreeButton.Size = New System.Drawing.Size(115, 115)
        Me.ThreeButton.TabIndex = 5
        Me.ThreeButton.Text = "3"
        '
        'PlusButton
        '
        Me.PlusButton.BackColor = System.Drawing.Color.Gray
        Me.PlusButton.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular)
        Me.PlusButton.ForeColor = System.Drawing.Color.White
        Me.PlusButton.Location = New System.Drawing.Point(362, 550)
        Me.PlusButton.Name = "PlusButton"
        Me.PlusButton.Size = New System.Drawing.Size(115, 115)
        Me.PlusButton.TabIndex = 6
        Me.PlusButton.Text = "+"
        '
        'FourButton
        '
        Me.FourButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FourButton.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular)
        Me.FourButton.ForeColor = System.Drawing.Color.White
        Me.FourButton.Location = New System.Drawing.Point(4, 429)
        Me.FourButton.Name = "FourButton"
        Me.FourButton.Size = New System.Drawing.Size(115, 115)
        Me.FourButton.TabIndex = 7
        Me.FourButton.Text = "4"
        '
        'EightButton
        '
        Me.EightButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.EightButton.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular)
        Me.EightButton.ForeColor = System.Drawing.Color.White
        Me.EightButton.Location = New System.Drawing.Point(125, 308)
        Me.EightButton.Name = "EightButton"
        Me.EightButton.Size = New System.Drawing.Size(115, 115)
        Me.EightButton.TabIndex = 8
        Me.EightButton.Text = "8"
        '
        'SixButton
        '
        Me.SixButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SixButton.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular)
        Me.SixButton.ForeColor = System.Drawing.Color.White
        Me.SixButton.Location = New System.Drawing.Point(246, 429)
        Me.SixButton.Name = "SixButton"
        Me.SixButton.Size = New System.Drawing.Size(115, 115)
        Me.SixButton.TabIndex = 9
        Me.SixButton.Text = "6"
        '
        'FiveButton
        '
        Me.FiveButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FiveButton.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular)
        Me.FiveButton.ForeColor = System.Drawing.Color.White
        Me.FiveButton.Location = New System.Drawing.Point(125, 429)
        Me.FiveButton.Name = "FiveButton"
        Me.FiveButton.Size = New System.Drawing.Size(115, 115)
        Me.FiveButton.TabIndex = 10
        Me.FiveButton.Text = "5"
        '
        'MinusButton
        '
        Me.MinusButton.BackColor = System.Drawing.Color.Gray
        Me.MinusButton.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular)
        Me.MinusButton.ForeColor = System.Drawing.Color.White
        Me.MinusButton.Location = New System.Drawing.Point(362, 429)
        Me.MinusButton.Name = "MinusButton"
        Me.MinusButton.Size = New System.Drawing.Size(115, 115)
        Me.MinusButton.TabIndex = 11
        Me.MinusButton.Text = "-"
        '
        'TimesButton
        '
        Me.TimesButton.BackColor = System.Drawing.Color.Gray
        Me.TimesButton.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular)
        Me.TimesButton.ForeColor = System.Drawing.Color.White
        Me.TimesButton.Location = New System.Drawing.Point(362, 308)
        Me.TimesButton.Name = "TimesButton"
        Me.TimesButton.Size = New System.Drawing.Size(115, 115)
        Me.TimesButton.TabIndex = 12
        Me.TimesButton.Text = "*"
        '
        'BackspaceButton
        '
        Me.BackspaceButton.BackColor = System.Drawing.Color.Gray
        Me.BackspaceButton.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular)
        Me.BackspaceButton.ForeColor = System.Drawing.Color.White
        Me.BackspaceButton.Location = New System.Drawing.Point(4, 187)
        Me.BackspaceButton.Name = "BackspaceButton"
        Me.BackspaceButton.Size = New System.Drawing.Size(115, 115)
        Me.BackspaceButton.TabIndex = 16
        Me.BackspaceButton.Text = "<"
        '
        'NineButton
        '
        Me.NineButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.NineButton.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular)
        Me.NineButton.ForeColor = System.Drawing.Color.White
        Me.NineButton.Location = New System.Drawing.Point(246, 308)
        Me.NineButton.Name = "NineButton"
        Me.NineButton.Size = New System.Drawing.Size(115, 115)
        Me.NineButton.TabIndex = 17
        Me.NineButton.Text = "9"
        '
        'SevenButton
        '
        Me.SevenButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SevenButton.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular)
        Me.SevenButton.ForeColor = System.Drawing.Color.White
        Me.SevenButton.Location = New System.Drawing.Point(4, 308)
        Me.SevenButton.Name = "SevenButton"
        Me.SevenButton.Size = New System.Drawing.Size(115, 115)
        Me.SevenButton.TabIndex = 18
        Me.SevenButton.Text = "7"
        '
        'MenuButton
        '
        Me.MenuButton.BackColor = System.Drawing.Color.Gray
        Me.MenuButton.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Regular)
        Me.MenuButton.ForeColor = System.Drawing.Color.White
        Me.MenuButton.Location = New System.Drawing.Point(246, 187)
        Me.MenuButton.Name = "MenuButton"
        Me.MenuButton.Size = New System.Drawing.Size(115, 115)
        Me.MenuButton.TabIndex = 20
        Me.MenuButton.Text = "Menu"
        '
        'ClearButton
        '
        Me.ClearButton.BackColor = System.Drawing.Color.Gray
        Me.ClearButton.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular)
        Me.ClearButton.ForeColor = System.Drawing.Color.White
        Me.ClearButton.Location = New System.Drawing.Point(125, 187)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(115, 115)
        Me.ClearButton.TabIndex = 21
        Me.ClearButton.Text = "C"
        '
        'DivideButton
        '
        Me.DivideButton.BackColor = System.Drawing.Color.Gray
        Me.DivideButton.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular)
        Me.DivideButton.ForeColor = System.Drawing.Color.White
        Me.DivideButton.Location = New System.Drawing.Point(362, 187)
        Me.DivideButton.Name = "DivideButton"
        Me.DivideButton.Size = New System.Drawing.Size(115, 115)
        Me.DivideButton.TabIndex = 22
        Me.DivideButton.Text = "/"
        '
        'Display
        '
        Me.Display.BackColor = System.Drawing.Color.Black
        Me.Display.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Display.Font = New System.Drawing.Font("Tahoma", 25.0!, System.Drawing.FontStyle.Regular)
        Me.Display.ForeColor = System.Drawing.Color.White
        Me.Display.Location = New System.Drawing.Point(4, 54)
        Me.Display.Name = "Display"
        Me.Display.ReadOnly = True
        Me.Display.Size = New System.Drawing.Size(473, 62)
        Me.Display.TabIndex = 24
        Me.Display.Text = "0"
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(480, 800)
        Me.ControlBox = False
        Me.Controls.Add(Me.Display)
        Me.Controls.Add(Me.DivideButton)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.MenuButton)
        Me.Controls.Add(Me.SevenButton)
        Me.Controls.Add(Me.NineButton)
        Me.Controls.Add(Me.BackspaceButton)
        Me.Controls.Add(Me.TimesButton)
        Me.Controls.Add(Me.MinusButton)
        Me.Controls.Add(Me.FiveButton)
        Me.Controls.Add(Me.SixButton)
        Me.Controls.Add(Me.EightButton)
        Me.Controls.Add(Me.FourButton)
        Me.Controls.Add(Me.PlusButton)
        Me.Controls.Add(Me.ThreeButton)
        Me.Controls.Add(Me.EqualsButton)
        Me.Controls.Add(Me.PointButton)
        Me.Controls.Add(Me.TwoButton)
        Me.Controls.Add(Me.ZeroButton)
        Me.Controls.Add(Me.OneButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Form1"
        Me.Text = "Calculator7"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OneButton As System.Windows.Forms.Button
    Friend WithEvents ZeroButton As System.Windows.Forms.Button
    Friend WithEvents TwoButton As System.Windows.Forms.Button
    Friend WithEvents PointButton As System.Windows.Forms.Button
    Friend WithEvents EqualsButton As System.Windows.Forms.Button
    Friend WithEvents ThreeButton As System.Windows.Forms.Button
    Friend WithEvents PlusButton As System.Windows.Forms.Button
    Friend WithEvents FourButton As System.Windows.Forms.Button
    Friend WithEvents EightButton As System.Windows.Forms.Button
    Friend WithEvents SixButton As System.Windows.Forms.Button
    Friend WithEvents FiveButton As System.Windows.Forms.Button
    Friend WithEvents MinusButton As System.Windows.Forms.Button
    Friend WithEvents TimesButton As System.Windows.Forms.Button
    Friend WithEvents BackspaceButton As System.Windows.Forms.Button
    Friend WithEvents NineButton As System.Windows.Forms.Button
    Friend WithEvents SevenButton As System.Windows.Forms.Button
    Friend WithEvents MenuButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents DivideButton As System.Windows.Forms.Button
    Friend WithEvents Display As System.Windows.Forms.TextBox

    Private mainMenu1 As System.Windows.Forms.MainMenu
End Class
