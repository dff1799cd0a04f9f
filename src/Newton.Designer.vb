<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Newton
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Newton))
        Me.ResultLabel = New System.Windows.Forms.TextBox()
        Me.TextBoxEpsilon = New System.Windows.Forms.TextBox()
        Me.TextBoxX0 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SolveButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ResultLabel
        '
        Me.ResultLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ResultLabel.Location = New System.Drawing.Point(181, 117)
        Me.ResultLabel.Name = "ResultLabel"
        Me.ResultLabel.Size = New System.Drawing.Size(286, 20)
        Me.ResultLabel.TabIndex = 15
        '
        'TextBoxEpsilon
        '
        Me.TextBoxEpsilon.Location = New System.Drawing.Point(181, 75)
        Me.TextBoxEpsilon.Name = "TextBoxEpsilon"
        Me.TextBoxEpsilon.Size = New System.Drawing.Size(286, 20)
        Me.TextBoxEpsilon.TabIndex = 16
        '
        'TextBoxX0
        '
        Me.TextBoxX0.Location = New System.Drawing.Point(181, 23)
        Me.TextBoxX0.Name = "TextBoxX0"
        Me.TextBoxX0.Size = New System.Drawing.Size(286, 20)
        Me.TextBoxX0.TabIndex = 17
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "La solution"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Epsilon"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "X0"
        '
        'SolveButton
        '
        Me.SolveButton.Location = New System.Drawing.Point(181, 187)
        Me.SolveButton.Name = "SolveButton"
        Me.SolveButton.Size = New System.Drawing.Size(75, 23)
        Me.SolveButton.TabIndex = 11
        Me.SolveButton.Text = "Résoudre"
        Me.SolveButton.UseVisualStyleBackColor = True
        '
        'Newton
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 233)
        Me.Controls.Add(Me.ResultLabel)
        Me.Controls.Add(Me.TextBoxEpsilon)
        Me.Controls.Add(Me.TextBoxX0)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SolveButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Newton"
        Me.Text = "Newton"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ResultLabel As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEpsilon As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxX0 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SolveButton As System.Windows.Forms.Button
End Class
