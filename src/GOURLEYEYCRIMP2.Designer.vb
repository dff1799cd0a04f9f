<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GOURLEYEYCRIMP2
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GOURLEYEYCRIMP2))
        Me.Q = New System.Windows.Forms.TextBox()
        Me.H = New System.Windows.Forms.TextBox()
        Me.ALPHA = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.L = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Q
        '
        Me.Q.BackColor = System.Drawing.Color.Yellow
        Me.Q.Location = New System.Drawing.Point(255, 119)
        Me.Q.Name = "Q"
        Me.Q.Size = New System.Drawing.Size(199, 20)
        Me.Q.TabIndex = 14
        '
        'H
        '
        Me.H.Location = New System.Drawing.Point(255, 80)
        Me.H.Name = "H"
        Me.H.Size = New System.Drawing.Size(199, 20)
        Me.H.TabIndex = 15
        '
        'ALPHA
        '
        Me.ALPHA.Location = New System.Drawing.Point(255, 22)
        Me.ALPHA.Name = "ALPHA"
        Me.ALPHA.Size = New System.Drawing.Size(199, 20)
        Me.ALPHA.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(35, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Q en m3/s"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(35, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "H en m"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(35, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "L'angle alpha en °"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(203, 179)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Calculer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(35, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "L en m"
        '
        'L
        '
        Me.L.Location = New System.Drawing.Point(255, 48)
        Me.L.Name = "L"
        Me.L.Size = New System.Drawing.Size(199, 20)
        Me.L.TabIndex = 16
        '
        'GOURLEYEYCRIMP2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(488, 203)
        Me.Controls.Add(Me.Q)
        Me.Controls.Add(Me.H)
        Me.Controls.Add(Me.L)
        Me.Controls.Add(Me.ALPHA)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GOURLEYEYCRIMP2"
        Me.ShowIcon = False
        Me.Text = "GOURLEYETCRIMP : Forme Trapézoidale"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Q As TextBox
    Friend WithEvents H As TextBox
    Friend WithEvents ALPHA As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents L As TextBox
End Class
