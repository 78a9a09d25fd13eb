<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form23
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form23))
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Veriler_belnodorDataSet = New Kasif_Belnodor.veriler_belnodorDataSet()
        Me.AnalizBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AnalizTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.analizTableAdapter()
        Me.TableAdapterManager = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.TableAdapterManager()
        Me.Ders_programiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ders_programiTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ders_programiTableAdapter()
        Me.Ders_programi_ogrenciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ders_programi_ogrenciTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ders_programi_ogrenciTableAdapter()
        Me.DerslerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DerslerTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.derslerTableAdapter()
        Me.OgrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgrencilerTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ogrencilerTableAdapter()
        Me.Ogretmen_kapatmaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ogretmen_kapatmaTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ogretmen_kapatmaTableAdapter()
        Me.OgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenlerTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ogretmenlerTableAdapter()
        Me.SecimlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SecimlerTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.secimlerTableAdapter()
        Me.SiniflarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SiniflarTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.siniflarTableAdapter()
        Me.Yerlesmeyen_derslerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yerlesmeyen_derslerTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.yerlesmeyen_derslerTableAdapter()
        CType(Me.Veriler_belnodorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnalizBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ders_programiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ders_programi_ogrenciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ogretmen_kapatmaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecimlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SiniflarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yerlesmeyen_derslerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(202, 90)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 208
        Me.ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyin..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button12.Image = My.Resources.Resources.trash_icon
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.Location = New System.Drawing.Point(233, 188)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(190, 45)
        Me.Button12.TabIndex = 207
        Me.Button12.Text = "        Tum Verileri Sil"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(619, 154)
        Me.Label1.TabIndex = 206
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Veriler_belnodorDataSet
        '
        Me.Veriler_belnodorDataSet.DataSetName = "veriler_belnodorDataSet"
        Me.Veriler_belnodorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AnalizBindingSource
        '
        Me.AnalizBindingSource.DataMember = "analiz"
        Me.AnalizBindingSource.DataSource = Me.Veriler_belnodorDataSet
        '
        'AnalizTableAdapter
        '
        Me.AnalizTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.analizTableAdapter = Me.AnalizTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ders_programi_ogrenciTableAdapter = Me.Ders_programi_ogrenciTableAdapter
        Me.TableAdapterManager.ders_programiTableAdapter = Me.Ders_programiTableAdapter
        Me.TableAdapterManager.derslerTableAdapter = Me.DerslerTableAdapter
        Me.TableAdapterManager.giris_cikis_saatleriTableAdapter = Nothing
        Me.TableAdapterManager.kurulum_bilgiTableAdapter = Nothing
        Me.TableAdapterManager.musait_saatlerTableAdapter = Nothing
        Me.TableAdapterManager.ogrencilerTableAdapter = Me.OgrencilerTableAdapter
        Me.TableAdapterManager.ogretmen_kapatmaTableAdapter = Me.Ogretmen_kapatmaTableAdapter
        Me.TableAdapterManager.ogretmenlerTableAdapter = Me.OgretmenlerTableAdapter
        Me.TableAdapterManager.sabit_bilgilerTableAdapter = Nothing
        Me.TableAdapterManager.secimlerTableAdapter = Me.SecimlerTableAdapter
        Me.TableAdapterManager.siniflarTableAdapter = Me.SiniflarTableAdapter
        Me.TableAdapterManager.UpdateOrder = Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.yerlesmeyen_derslerTableAdapter = Me.Yerlesmeyen_derslerTableAdapter
        '
        'Ders_programiBindingSource
        '
        Me.Ders_programiBindingSource.DataMember = "ders_programi"
        Me.Ders_programiBindingSource.DataSource = Me.Veriler_belnodorDataSet
        '
        'Ders_programiTableAdapter
        '
        Me.Ders_programiTableAdapter.ClearBeforeFill = True
        '
        'Ders_programi_ogrenciBindingSource
        '
        Me.Ders_programi_ogrenciBindingSource.DataMember = "ders_programi_ogrenci"
        Me.Ders_programi_ogrenciBindingSource.DataSource = Me.Veriler_belnodorDataSet
        '
        'Ders_programi_ogrenciTableAdapter
        '
        Me.Ders_programi_ogrenciTableAdapter.ClearBeforeFill = True
        '
        'DerslerBindingSource
        '
        Me.DerslerBindingSource.DataMember = "dersler"
        Me.DerslerBindingSource.DataSource = Me.Veriler_belnodorDataSet
        '
        'DerslerTableAdapter
        '
        Me.DerslerTableAdapter.ClearBeforeFill = True
        '
        'OgrencilerBindingSource
        '
        Me.OgrencilerBindingSource.DataMember = "ogrenciler"
        Me.OgrencilerBindingSource.DataSource = Me.Veriler_belnodorDataSet
        '
        'OgrencilerTableAdapter
        '
        Me.OgrencilerTableAdapter.ClearBeforeFill = True
        '
        'Ogretmen_kapatmaBindingSource
        '
        Me.Ogretmen_kapatmaBindingSource.DataMember = "ogretmen_kapatma"
        Me.Ogretmen_kapatmaBindingSource.DataSource = Me.Veriler_belnodorDataSet
        '
        'Ogretmen_kapatmaTableAdapter
        '
        Me.Ogretmen_kapatmaTableAdapter.ClearBeforeFill = True
        '
        'OgretmenlerBindingSource
        '
        Me.OgretmenlerBindingSource.DataMember = "ogretmenler"
        Me.OgretmenlerBindingSource.DataSource = Me.Veriler_belnodorDataSet
        '
        'OgretmenlerTableAdapter
        '
        Me.OgretmenlerTableAdapter.ClearBeforeFill = True
        '
        'SecimlerBindingSource
        '
        Me.SecimlerBindingSource.DataMember = "secimler"
        Me.SecimlerBindingSource.DataSource = Me.Veriler_belnodorDataSet
        '
        'SecimlerTableAdapter
        '
        Me.SecimlerTableAdapter.ClearBeforeFill = True
        '
        'SiniflarBindingSource
        '
        Me.SiniflarBindingSource.DataMember = "siniflar"
        Me.SiniflarBindingSource.DataSource = Me.Veriler_belnodorDataSet
        '
        'SiniflarTableAdapter
        '
        Me.SiniflarTableAdapter.ClearBeforeFill = True
        '
        'Yerlesmeyen_derslerBindingSource
        '
        Me.Yerlesmeyen_derslerBindingSource.DataMember = "yerlesmeyen_dersler"
        Me.Yerlesmeyen_derslerBindingSource.DataSource = Me.Veriler_belnodorDataSet
        '
        'Yerlesmeyen_derslerTableAdapter
        '
        Me.Yerlesmeyen_derslerTableAdapter.ClearBeforeFill = True
        '
        'Form23
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(656, 257)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form23"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tum Verileri Sil"
        CType(Me.Veriler_belnodorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnalizBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ders_programiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ders_programi_ogrenciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ogretmen_kapatmaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecimlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SiniflarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yerlesmeyen_derslerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Veriler_belnodorDataSet As Kasif_Belnodor.veriler_belnodorDataSet
    Friend WithEvents AnalizBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AnalizTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.analizTableAdapter
    Friend WithEvents TableAdapterManager As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ders_programiTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ders_programiTableAdapter
    Friend WithEvents Ders_programiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ders_programi_ogrenciTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ders_programi_ogrenciTableAdapter
    Friend WithEvents Ders_programi_ogrenciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DerslerTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.derslerTableAdapter
    Friend WithEvents DerslerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgrencilerTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ogrencilerTableAdapter
    Friend WithEvents OgrencilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ogretmen_kapatmaTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ogretmen_kapatmaTableAdapter
    Friend WithEvents Ogretmen_kapatmaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenlerTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ogretmenlerTableAdapter
    Friend WithEvents OgretmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SecimlerTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.secimlerTableAdapter
    Friend WithEvents SecimlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SiniflarTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.siniflarTableAdapter
    Friend WithEvents SiniflarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yerlesmeyen_derslerTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.yerlesmeyen_derslerTableAdapter
    Friend WithEvents Yerlesmeyen_derslerBindingSource As System.Windows.Forms.BindingSource
End Class
