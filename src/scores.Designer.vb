<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class scores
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.games = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.homewins = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.draws = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.awaywins = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.goals = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.over25 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Games played:"
        '
        'games
        '
        Me.games.Location = New System.Drawing.Point(110, 12)
        Me.games.Name = "games"
        Me.games.ReadOnly = True
        Me.games.Size = New System.Drawing.Size(150, 20)
        Me.games.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Home wins:"
        '
        'homewins
        '
        Me.homewins.Location = New System.Drawing.Point(110, 38)
        Me.homewins.Name = "homewins"
        Me.homewins.ReadOnly = True
        Me.homewins.Size = New System.Drawing.Size(150, 20)
        Me.homewins.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Draws:"
        '
        'draws
        '
        Me.draws.Location = New System.Drawing.Point(110, 64)
        Me.draws.Name = "draws"
        Me.draws.ReadOnly = True
        Me.draws.Size = New System.Drawing.Size(150, 20)
        Me.draws.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Away wins:"
        '
        'awaywins
        '
        Me.awaywins.Location = New System.Drawing.Point(110, 90)
        Me.awaywins.Name = "awaywins"
        Me.awaywins.ReadOnly = True
        Me.awaywins.Size = New System.Drawing.Size(150, 20)
        Me.awaywins.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Goals:"
        '
        'goals
        '
        Me.goals.Location = New System.Drawing.Point(110, 116)
        Me.goals.Name = "goals"
        Me.goals.ReadOnly = True
        Me.goals.Size = New System.Drawing.Size(150, 20)
        Me.goals.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 145)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Over 2.5:"
        '
        'over25
        '
        Me.over25.Location = New System.Drawing.Point(110, 142)
        Me.over25.Name = "over25"
        Me.over25.ReadOnly = True
        Me.over25.Size = New System.Drawing.Size(150, 20)
        Me.over25.TabIndex = 11
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(185, 170)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'scores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(274, 205)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.over25)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.goals)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.awaywins)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.draws)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.homewins)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.games)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "scores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Summary"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents games As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents homewins As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents draws As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents awaywins As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents goals As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents over25 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
