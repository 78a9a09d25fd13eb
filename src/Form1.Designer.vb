<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(324, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(300, 36)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Sabit Bilgiler"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(12, 150)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(300, 36)
        Me.Button13.TabIndex = 6
        Me.Button13.Text = "Kurs Gun ve Saatleri"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(324, 150)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(300, 36)
        Me.Button15.TabIndex = 7
        Me.Button15.Text = "Dersleri Gruplandirma"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(12, 196)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(300, 36)
        Me.Button19.TabIndex = 8
        Me.Button19.Text = "Ogrenci Ders Programi"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(324, 196)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(300, 36)
        Me.Button20.TabIndex = 9
        Me.Button20.Text = "Ders Listeleri ve Ciktilar"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(12, 242)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(300, 36)
        Me.Button23.TabIndex = 10
        Me.Button23.Text = "Tum Verileri Sil"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(12, 380)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(300, 36)
        Me.Button29.TabIndex = 16
        Me.Button29.Text = "Hakkinda"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(636, 428)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button29)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kasif Belnodor"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
End Class
