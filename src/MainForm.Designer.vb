<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Wager5 = New System.Windows.Forms.Button
        Me.Wager4 = New System.Windows.Forms.Button
        Me.Wager3 = New System.Windows.Forms.Button
        Me.Wager2 = New System.Windows.Forms.Button
        Me.Wager1 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ClueBox = New System.Windows.Forms.TextBox
        Me.ScoreBox = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.WrongButton = New System.Windows.Forms.Button
        Me.RightButton = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.FJButton = New System.Windows.Forms.Button
        Me.DDButton = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutJeopardyChallengerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Wager5)
        Me.GroupBox1.Controls.Add(Me.Wager4)
        Me.GroupBox1.Controls.Add(Me.Wager3)
        Me.GroupBox1.Controls.Add(Me.Wager2)
        Me.GroupBox1.Controls.Add(Me.Wager1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(88, 288)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Wagers"
        '
        'Wager5
        '
        Me.Wager5.BackColor = System.Drawing.Color.Blue
        Me.Wager5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Wager5.Font = New System.Drawing.Font("Arial Narrow", 17.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wager5.ForeColor = System.Drawing.Color.White
        Me.Wager5.Location = New System.Drawing.Point(8, 240)
        Me.Wager5.Name = "Wager5"
        Me.Wager5.Size = New System.Drawing.Size(72, 40)
        Me.Wager5.TabIndex = 5
        Me.Wager5.Text = "$1000"
        Me.Wager5.UseVisualStyleBackColor = False
        '
        'Wager4
        '
        Me.Wager4.BackColor = System.Drawing.Color.Blue
        Me.Wager4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Wager4.Font = New System.Drawing.Font("Arial Narrow", 17.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wager4.ForeColor = System.Drawing.Color.White
        Me.Wager4.Location = New System.Drawing.Point(8, 184)
        Me.Wager4.Name = "Wager4"
        Me.Wager4.Size = New System.Drawing.Size(72, 40)
        Me.Wager4.TabIndex = 4
        Me.Wager4.Text = "$800"
        Me.Wager4.UseVisualStyleBackColor = False
        '
        'Wager3
        '
        Me.Wager3.BackColor = System.Drawing.Color.Blue
        Me.Wager3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Wager3.Font = New System.Drawing.Font("Arial Narrow", 17.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wager3.ForeColor = System.Drawing.Color.White
        Me.Wager3.Location = New System.Drawing.Point(8, 128)
        Me.Wager3.Name = "Wager3"
        Me.Wager3.Size = New System.Drawing.Size(72, 40)
        Me.Wager3.TabIndex = 3
        Me.Wager3.Text = "$600"
        Me.Wager3.UseVisualStyleBackColor = False
        '
        'Wager2
        '
        Me.Wager2.BackColor = System.Drawing.Color.Blue
        Me.Wager2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Wager2.Font = New System.Drawing.Font("Arial Narrow", 17.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wager2.ForeColor = System.Drawing.Color.White
        Me.Wager2.Location = New System.Drawing.Point(8, 72)
        Me.Wager2.Name = "Wager2"
        Me.Wager2.Size = New System.Drawing.Size(72, 40)
        Me.Wager2.TabIndex = 2
        Me.Wager2.Text = "$400"
        Me.Wager2.UseVisualStyleBackColor = False
        '
        'Wager1
        '
        Me.Wager1.BackColor = System.Drawing.Color.Blue
        Me.Wager1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Wager1.Font = New System.Drawing.Font("Arial Narrow", 17.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wager1.ForeColor = System.Drawing.Color.White
        Me.Wager1.Location = New System.Drawing.Point(8, 16)
        Me.Wager1.Name = "Wager1"
        Me.Wager1.Size = New System.Drawing.Size(72, 40)
        Me.Wager1.TabIndex = 1
        Me.Wager1.Text = "$200"
        Me.Wager1.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.ClueBox)
        Me.GroupBox2.Controls.Add(Me.ScoreBox)
        Me.GroupBox2.Location = New System.Drawing.Point(104, 27)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(184, 104)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Score"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Clue Value:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClueBox
        '
        Me.ClueBox.BackColor = System.Drawing.Color.White
        Me.ClueBox.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ClueBox.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClueBox.Location = New System.Drawing.Point(80, 64)
        Me.ClueBox.Name = "ClueBox"
        Me.ClueBox.ReadOnly = True
        Me.ClueBox.Size = New System.Drawing.Size(80, 32)
        Me.ClueBox.TabIndex = 0
        Me.ClueBox.TabStop = False
        Me.ClueBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ScoreBox
        '
        Me.ScoreBox.BackColor = System.Drawing.Color.Blue
        Me.ScoreBox.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ScoreBox.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScoreBox.ForeColor = System.Drawing.Color.White
        Me.ScoreBox.Location = New System.Drawing.Point(8, 16)
        Me.ScoreBox.Name = "ScoreBox"
        Me.ScoreBox.ReadOnly = True
        Me.ScoreBox.Size = New System.Drawing.Size(168, 44)
        Me.ScoreBox.TabIndex = 0
        Me.ScoreBox.TabStop = False
        Me.ScoreBox.Text = "$0"
        Me.ScoreBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.WrongButton)
        Me.GroupBox3.Controls.Add(Me.RightButton)
        Me.GroupBox3.Location = New System.Drawing.Point(104, 131)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(184, 64)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Result"
        '
        'WrongButton
        '
        Me.WrongButton.BackColor = System.Drawing.Color.Red
        Me.WrongButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.WrongButton.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WrongButton.ForeColor = System.Drawing.Color.White
        Me.WrongButton.Location = New System.Drawing.Point(96, 16)
        Me.WrongButton.Name = "WrongButton"
        Me.WrongButton.Size = New System.Drawing.Size(80, 40)
        Me.WrongButton.TabIndex = 2
        Me.WrongButton.Text = "WRONG"
        Me.WrongButton.UseVisualStyleBackColor = False
        '
        'RightButton
        '
        Me.RightButton.BackColor = System.Drawing.Color.LimeGreen
        Me.RightButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RightButton.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightButton.ForeColor = System.Drawing.Color.White
        Me.RightButton.Location = New System.Drawing.Point(8, 16)
        Me.RightButton.Name = "RightButton"
        Me.RightButton.Size = New System.Drawing.Size(80, 40)
        Me.RightButton.TabIndex = 1
        Me.RightButton.Text = "RIGHT"
        Me.RightButton.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.FJButton)
        Me.GroupBox4.Controls.Add(Me.DDButton)
        Me.GroupBox4.Location = New System.Drawing.Point(104, 195)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(184, 120)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Special Wagers"
        '
        'FJButton
        '
        Me.FJButton.BackColor = System.Drawing.Color.Red
        Me.FJButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.FJButton.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FJButton.ForeColor = System.Drawing.Color.White
        Me.FJButton.Location = New System.Drawing.Point(8, 72)
        Me.FJButton.Name = "FJButton"
        Me.FJButton.Size = New System.Drawing.Size(168, 40)
        Me.FJButton.TabIndex = 2
        Me.FJButton.Text = "Final Jeopardy"
        Me.FJButton.UseVisualStyleBackColor = False
        '
        'DDButton
        '
        Me.DDButton.BackColor = System.Drawing.Color.LimeGreen
        Me.DDButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DDButton.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DDButton.ForeColor = System.Drawing.Color.White
        Me.DDButton.Location = New System.Drawing.Point(8, 16)
        Me.DDButton.Name = "DDButton"
        Me.DDButton.Size = New System.Drawing.Size(168, 40)
        Me.DDButton.TabIndex = 1
        Me.DDButton.Text = "Daily Double"
        Me.DDButton.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBox1)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 315)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(280, 48)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Round"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"Jeopardy (2001-present): $200-$1000", "Double Jeopardy (2001-present): $400-$2000", "Jeopardy (1984-2001): $100-$500", "Double Jeopardy (1984-2001): $200-$1000", "Super Jeopardy (1990): 200-1000", "Super Double Jeopardy (1990): 500-2500", "Jeopardy (1978-1979): $25-$125", "Double Jeopardy (1978-1979): $50-$250", "Jeopardy (1964-1975): $10-$50", "Double Jeopardy (1964-1975): $20-$100"})
        Me.ComboBox1.Location = New System.Drawing.Point(8, 16)
        Me.ComboBox1.MaxDropDownItems = 10
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(264, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(294, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewGameToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewGameToolStripMenuItem
        '
        Me.NewGameToolStripMenuItem.Name = "NewGameToolStripMenuItem"
        Me.NewGameToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.NewGameToolStripMenuItem.Text = "&New Game"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(133, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutJeopardyChallengerToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutJeopardyChallengerToolStripMenuItem
        '
        Me.AboutJeopardyChallengerToolStripMenuItem.Name = "AboutJeopardyChallengerToolStripMenuItem"
        Me.AboutJeopardyChallengerToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.AboutJeopardyChallengerToolStripMenuItem.Text = "&About Jeopardy Challenger..."
        '
        'MainForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(294, 370)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.Text = "Jeopardy Challenger"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Wager3 As System.Windows.Forms.Button
    Friend WithEvents Wager2 As System.Windows.Forms.Button
    Friend WithEvents Wager1 As System.Windows.Forms.Button
    Friend WithEvents RightButton As System.Windows.Forms.Button
    Friend WithEvents WrongButton As System.Windows.Forms.Button
    Friend WithEvents Wager4 As System.Windows.Forms.Button
    Friend WithEvents Wager5 As System.Windows.Forms.Button
    Friend WithEvents FJButton As System.Windows.Forms.Button
    Friend WithEvents DDButton As System.Windows.Forms.Button
    Friend WithEvents ScoreBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ClueBox As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewGameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutJeopardyChallengerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
