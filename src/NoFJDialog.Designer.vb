<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NoFJDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    Friend WithEvents YesButton As System.Windows.Forms.Button
    Friend WithEvents CanButton As System.Windows.Forms.Button
    Friend WithEvents NoButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ScoreBox As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.YesButton = New System.Windows.Forms.Button
        Me.CanButton = New System.Windows.Forms.Button
        Me.NoButton = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ScoreBox = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'YesButton
        '
        Me.YesButton.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.YesButton.Location = New System.Drawing.Point(8, 152)
        Me.YesButton.Name = "YesButton"
        Me.YesButton.Size = New System.Drawing.Size(56, 23)
        Me.YesButton.TabIndex = 0
        Me.YesButton.Text = "&Yes"
        '
        'CanButton
        '
        Me.CanButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CanButton.Location = New System.Drawing.Point(144, 152)
        Me.CanButton.Name = "CanButton"
        Me.CanButton.Size = New System.Drawing.Size(56, 23)
        Me.CanButton.TabIndex = 1
        Me.CanButton.Text = "&Cancel"
        '
        'NoButton
        '
        Me.NoButton.DialogResult = System.Windows.Forms.DialogResult.No
        Me.NoButton.Location = New System.Drawing.Point(76, 152)
        Me.NoButton.Name = "NoButton"
        Me.NoButton.Size = New System.Drawing.Size(56, 23)
        Me.NoButton.TabIndex = 2
        Me.NoButton.Text = "&No"
        Me.NoButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "You have no money, so you cannot play Final Jeopardy."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(176, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Here's your final score:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 24)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Would you like to play again?"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ScoreBox
        '
        Me.ScoreBox.BackColor = System.Drawing.Color.Blue
        Me.ScoreBox.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ScoreBox.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScoreBox.ForeColor = System.Drawing.Color.White
        Me.ScoreBox.Location = New System.Drawing.Point(16, 72)
        Me.ScoreBox.Name = "ScoreBox"
        Me.ScoreBox.ReadOnly = True
        Me.ScoreBox.Size = New System.Drawing.Size(176, 44)
        Me.ScoreBox.TabIndex = 0
        Me.ScoreBox.TabStop = False
        Me.ScoreBox.Text = "$0"
        Me.ScoreBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NoFJDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(208, 190)
        Me.Controls.Add(Me.ScoreBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NoButton)
        Me.Controls.Add(Me.CanButton)
        Me.Controls.Add(Me.YesButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NoFJDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "We're sorry..."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
