<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Déversoirs_en_régime_dénoyé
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(61, 26)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(467, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "BAZIN"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(61, 76)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(467, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "REHBOCK"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(61, 126)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(467, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "FRANCIS"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(61, 176)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(467, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "GOURLEY et CRIMP : forme triangulaire"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(61, 226)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(467, 23)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "GOURLEY et CRIMP : forme trapézoïdale"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(61, 276)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(467, 23)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Déversoirs à seuils épais"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Déversoirs_en_régime_dénoyé
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(559, 326)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Déversoirs_en_régime_dénoyé"
        Me.Text = "Déversoirs en régime dénoyé"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
End Class
