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
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(300, 36)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Excelden Kurs Programi Alma"
        Me.Button2.UseVisualStyleBackColor = True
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
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 58)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(300, 36)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "Ogrenci Guncelleme"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(324, 58)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(300, 36)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "Ogretmen/Ders Guncelleme"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(12, 104)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(300, 36)
        Me.Button10.TabIndex = 4
        Me.Button10.Text = "Derse Ogrenci Secme"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(324, 104)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(300, 36)
        Me.Button12.TabIndex = 5
        Me.Button12.Text = "Ogrenciye Ders Secme"
        Me.Button12.UseVisualStyleBackColor = True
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
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(324, 242)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(300, 36)
        Me.Button24.TabIndex = 11
        Me.Button24.Text = "Ebadan Kurs Programi Alma (Web Sayfasindan)"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(12, 288)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(300, 36)
        Me.Button25.TabIndex = 12
        Me.Button25.Text = "Ebadan Kurs Programi Alma (Excel Dosyasindan)"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(324, 288)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(300, 36)
        Me.Button26.TabIndex = 13
        Me.Button26.Text = "Ogrenci Transferi"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(12, 334)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(300, 36)
        Me.Button27.TabIndex = 14
        Me.Button27.Text = "Derslik Atama"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(324, 334)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(300, 36)
        Me.Button28.TabIndex = 15
        Me.Button28.Text = "Grup Optimizasyonu"
        Me.Button28.UseVisualStyleBackColor = True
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
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button29)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kasif Belnodor"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
End Class
