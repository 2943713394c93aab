Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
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
    Friend WithEvents txtPass As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnGen As System.Windows.Forms.Button
    Friend WithEvents NumUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rbtnLower As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnAll As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnUpper As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnNums As System.Windows.Forms.RadioButton
    Friend WithEvents Options As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnabout As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.txtPass = New System.Windows.Forms.TextBox
        Me.btnGen = New System.Windows.Forms.Button
        Me.NumUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.rbtnLower = New System.Windows.Forms.RadioButton
        Me.rbtnAll = New System.Windows.Forms.RadioButton
        Me.rbtnUpper = New System.Windows.Forms.RadioButton
        Me.rbtnNums = New System.Windows.Forms.RadioButton
        Me.Options = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnabout = New System.Windows.Forms.Button
        CType(Me.NumUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Options.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtPass
        '
        Me.txtPass.BackColor = System.Drawing.Color.White
        Me.txtPass.Location = New System.Drawing.Point(312, 168)
        Me.txtPass.MaxLength = 100
        Me.txtPass.Multiline = True
        Me.txtPass.Name = "txtPass"
        Me.txtPass.ReadOnly = True
        Me.txtPass.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPass.Size = New System.Drawing.Size(176, 88)
        Me.txtPass.TabIndex = 6
        Me.txtPass.TabStop = False
        Me.txtPass.Text = ""
        '
        'btnGen
        '
        Me.btnGen.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnGen.Location = New System.Drawing.Point(400, 272)
        Me.btnGen.Name = "btnGen"
        Me.btnGen.Size = New System.Drawing.Size(88, 24)
        Me.btnGen.TabIndex = 5
        Me.btnGen.Text = "&Generate"
        '
        'NumUpDown
        '
        Me.NumUpDown.Location = New System.Drawing.Point(160, 128)
        Me.NumUpDown.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumUpDown.Name = "NumUpDown"
        Me.NumUpDown.Size = New System.Drawing.Size(40, 20)
        Me.NumUpDown.TabIndex = 4
        Me.NumUpDown.TabStop = False
        Me.NumUpDown.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(32, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Number of characters:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(312, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Generated Password"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'rbtnLower
        '
        Me.rbtnLower.Location = New System.Drawing.Point(16, 24)
        Me.rbtnLower.Name = "rbtnLower"
        Me.rbtnLower.Size = New System.Drawing.Size(208, 16)
        Me.rbtnLower.TabIndex = 0
        Me.rbtnLower.Text = "Use lowercase letters only (a-z)."
        '
        'rbtnAll
        '
        Me.rbtnAll.Location = New System.Drawing.Point(16, 96)
        Me.rbtnAll.Name = "rbtnAll"
        Me.rbtnAll.Size = New System.Drawing.Size(224, 16)
        Me.rbtnAll.TabIndex = 3
        Me.rbtnAll.Text = "Use all the above including symbols."
        '
        'rbtnUpper
        '
        Me.rbtnUpper.Location = New System.Drawing.Point(16, 48)
        Me.rbtnUpper.Name = "rbtnUpper"
        Me.rbtnUpper.Size = New System.Drawing.Size(224, 16)
        Me.rbtnUpper.TabIndex = 1
        Me.rbtnUpper.Text = "Use uppercase letters only (A-Z)."
        '
        'rbtnNums
        '
        Me.rbtnNums.Location = New System.Drawing.Point(16, 72)
        Me.rbtnNums.Name = "rbtnNums"
        Me.rbtnNums.Size = New System.Drawing.Size(224, 16)
        Me.rbtnNums.TabIndex = 2
        Me.rbtnNums.Text = "Use numbers only (0-9)."
        '
        'Options
        '
        Me.Options.Controls.Add(Me.rbtnNums)
        Me.Options.Controls.Add(Me.rbtnUpper)
        Me.Options.Controls.Add(Me.rbtnAll)
        Me.Options.Controls.Add(Me.rbtnLower)
        Me.Options.Controls.Add(Me.Label1)
        Me.Options.Controls.Add(Me.NumUpDown)
        Me.Options.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Options.Location = New System.Drawing.Point(16, 136)
        Me.Options.Name = "Options"
        Me.Options.Size = New System.Drawing.Size(280, 160)
        Me.Options.TabIndex = 12
        Me.Options.TabStop = False
        Me.Options.Text = "Options"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.SteelBlue
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 16)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Simple Password Generator"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.SteelBlue
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(48, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 16)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Select the options and click generate."
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.SteelBlue
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(520, 56)
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(16, 64)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(472, 64)
        Me.PictureBox2.TabIndex = 17
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Now, you can get a faster, cleaner, and safer PC within minutes - without being a " & _
        "Windows expert! SpeedUpMyPC automatically finds the best settings for your PC an" & _
        "d carefully controls your system resources to give you the best performance. Eas" & _
        "y to use, this award-winning utility has all the features you could ever need to" & _
        " clean up your system, monitor resources, and improve performance.")
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Location = New System.Drawing.Point(400, 312)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 23)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "&Exit"
        '
        'btnabout
        '
        Me.btnabout.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnabout.Location = New System.Drawing.Point(16, 312)
        Me.btnabout.Name = "btnabout"
        Me.btnabout.TabIndex = 19
        Me.btnabout.Text = "&About"
        '
        'frmMain
        '
        Me.AcceptButton = Me.btnGen
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(506, 352)
        Me.Controls.Add(Me.btnabout)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Options)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnGen)
        Me.Controls.Add(Me.txtPass)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "Simple Password Generator v1.0"
        CType(Me.NumUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Options.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
