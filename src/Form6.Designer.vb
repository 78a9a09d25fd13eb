<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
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
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Dim Sinif_adiLabel As System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Sinif_adiComboBox = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SiniflarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SiniflarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Veriler_belnodorDataSet = New Kasif_Belnodor.veriler_belnodorDataSet()
        Me.DerslerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DerslerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.OgretmenlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sabit_bilgilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sabit_bilgilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SecimlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SecimlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SiniflarTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.siniflarTableAdapter()
        Me.TableAdapterManager = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.TableAdapterManager()
        Me.DerslerTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.derslerTableAdapter()
        Me.OgretmenlerTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ogretmenlerTableAdapter()
        Me.Sabit_bilgilerTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.sabit_bilgilerTableAdapter()
        Me.SecimlerTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.secimlerTableAdapter()
        Me.OgrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgrencilerTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ogrencilerTableAdapter()
        Me.OgrencilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ogretmen_kapatmaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ogretmen_kapatmaTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ogretmen_kapatmaTableAdapter()
        Me.Ders_programiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ders_programiTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ders_programiTableAdapter()
        Me.Ders_programi_ogrenciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ders_programi_ogrenciTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ders_programi_ogrenciTableAdapter()
        Me.Yerlesmeyen_derslerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Yerlesmeyen_derslerTableAdapter = New Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.yerlesmeyen_derslerTableAdapter()
        Sinif_adiLabel = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        CType(Me.SiniflarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SiniflarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Veriler_belnodorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sabit_bilgilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sabit_bilgilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecimlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecimlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ogretmen_kapatmaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ders_programiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ders_programi_ogrenciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yerlesmeyen_derslerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Sinif_adiLabel
        '
        Sinif_adiLabel.AutoSize = True
        Sinif_adiLabel.Location = New System.Drawing.Point(159, 14)
        Sinif_adiLabel.Name = "Sinif_adiLabel"
        Sinif_adiLabel.Size = New System.Drawing.Size(37, 13)
        Sinif_adiLabel.TabIndex = 444
        Sinif_adiLabel.Text = "SINIFI"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(800, 23)
        Me.Label4.TabIndex = 444
        Me.Label4.Text = "YENI OGRETMEN/DERS KAYDI"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.ComboBox2)
        Me.Panel3.Controls.Add(Me.ComboBox1)
        Me.Panel3.Controls.Add(Sinif_adiLabel)
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Controls.Add(Me.Sinif_adiComboBox)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(12, 35)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(800, 130)
        Me.Panel3.TabIndex = 443
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(445, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(109, 13)
        Me.Label9.TabIndex = 452
        Me.Label9.Text = "Listeye Yeni Isim Ekle"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(292, 59)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 13)
        Me.Label8.TabIndex = 451
        Me.Label8.Text = "Listeye Yeni Ders Ekle"
        '
        'ComboBox2
        '
        Me.ComboBox2.DisplayMember = "sinif_adi"
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(448, 31)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(192, 21)
        Me.ComboBox2.TabIndex = 450
        '
        'ComboBox1
        '
        Me.ComboBox1.DisplayMember = "sinif_adi"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(292, 31)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox1.TabIndex = 446
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Image = My.Resources.Resources.kaydet
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(342, 86)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(119, 35)
        Me.Button3.TabIndex = 449
        Me.Button3.Text = "         KAYDET"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Sinif_adiComboBox
        '
        Me.Sinif_adiComboBox.DisplayMember = "sinif_adi"
        Me.Sinif_adiComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Sinif_adiComboBox.FormattingEnabled = True
        Me.Sinif_adiComboBox.Location = New System.Drawing.Point(162, 30)
        Me.Sinif_adiComboBox.Name = "Sinif_adiComboBox"
        Me.Sinif_adiComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Sinif_adiComboBox.TabIndex = 445
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(445, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 13)
        Me.Label5.TabIndex = 448
        Me.Label5.Text = "OGRETMENI"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(289, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 446
        Me.Label3.Text = "DERSIN ADI"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(990, 104)
        Me.TextBox1.MaxLength = 20
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 2
        '
        'SiniflarDataGridView
        '
        Me.SiniflarDataGridView.AllowUserToAddRows = False
        Me.SiniflarDataGridView.AutoGenerateColumns = False
        Me.SiniflarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SiniflarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.SiniflarDataGridView.DataSource = Me.SiniflarBindingSource
        Me.SiniflarDataGridView.Location = New System.Drawing.Point(830, 66)
        Me.SiniflarDataGridView.Name = "SiniflarDataGridView"
        Me.SiniflarDataGridView.Size = New System.Drawing.Size(178, 32)
        Me.SiniflarDataGridView.TabIndex = 445
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "sinif_adi"
        Me.DataGridViewTextBoxColumn1.HeaderText = "sinif_adi"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'SiniflarBindingSource
        '
        Me.SiniflarBindingSource.DataMember = "siniflar"
        Me.SiniflarBindingSource.DataSource = Me.Veriler_belnodorDataSet
        '
        'Veriler_belnodorDataSet
        '
        Me.Veriler_belnodorDataSet.DataSetName = "veriler_belnodorDataSet"
        Me.Veriler_belnodorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DerslerDataGridView
        '
        Me.DerslerDataGridView.AllowUserToAddRows = False
        Me.DerslerDataGridView.AutoGenerateColumns = False
        Me.DerslerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DerslerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.DerslerDataGridView.DataSource = Me.DerslerBindingSource
        Me.DerslerDataGridView.Location = New System.Drawing.Point(830, 12)
        Me.DerslerDataGridView.Name = "DerslerDataGridView"
        Me.DerslerDataGridView.Size = New System.Drawing.Size(135, 51)
        Me.DerslerDataGridView.TabIndex = 445
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ders_kodu"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ders_kodu"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ders_adi"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ders_adi"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "kisa_adi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "kisa_adi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "sinif"
        Me.DataGridViewTextBoxColumn5.HeaderText = "sinif"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "hds"
        Me.DataGridViewTextBoxColumn6.HeaderText = "hds"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "secen_ogr_say"
        Me.DataGridViewTextBoxColumn7.HeaderText = "secen_ogr_say"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ogretmeni"
        Me.DataGridViewTextBoxColumn8.HeaderText = "ogretmeni"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DerslerBindingSource
        '
        Me.DerslerBindingSource.DataMember = "dersler"
        Me.DerslerBindingSource.DataSource = Me.Veriler_belnodorDataSet
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(800, 23)
        Me.Label6.TabIndex = 447
        Me.Label6.Text = "DERS VE OGRETMENLER LISTESI"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.DataGridView5)
        Me.Panel1.Location = New System.Drawing.Point(12, 194)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 388)
        Me.Panel1.TabIndex = 446
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button7.Image = My.Resources.Resources.video
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(581, 65)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(133, 36)
        Me.Button7.TabIndex = 503
        Me.Button7.Text = "        Videolu Yardim"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button5.Image = My.Resources.Resources.sectumu
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(535, 252)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(226, 30)
        Me.Button5.TabIndex = 447
        Me.Button5.Text = "     Sadece Kirmizi Olanlari Sec"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(535, 113)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(226, 90)
        Me.Label10.TabIndex = 446
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button4.Image = My.Resources.Resources.sil
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(535, 288)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(226, 35)
        Me.Button4.TabIndex = 445
        Me.Button4.Text = "         Secilen Ogretmenleri SIL"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(637, 369)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 444
        Me.Label7.Text = "Label7"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(532, 369)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 13)
        Me.Label2.TabIndex = 443
        Me.Label2.Text = "Secilen Ders Sayisi :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 369)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(349, 13)
        Me.Label1.TabIndex = 442
        Me.Label1.Text = "Guncelleme Yapmak Istediginiz Dersin/Ogretmenin Uzerine Cift Tiklayiniz"
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button11.Image = My.Resources.Resources.sil
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.Location = New System.Drawing.Point(535, 329)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(226, 35)
        Me.Button11.TabIndex = 441
        Me.Button11.Text = "         Secilen Dersleri SIL"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = My.Resources.Resources.sechicbiri
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(651, 216)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 30)
        Me.Button1.TabIndex = 440
        Me.Button1.Text = "     Secimi Kaldir"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Image = My.Resources.Resources.sectumu
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(535, 216)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 30)
        Me.Button2.TabIndex = 439
        Me.Button2.Text = "     Tumunu Sec"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.AllowUserToResizeColumns = False
        Me.DataGridView5.AllowUserToResizeRows = False
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView5.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridView5.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn9, Me.Column4, Me.Column5, Me.Column1, Me.Column2, Me.Column3, Me.Column6})
        Me.DataGridView5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView5.Location = New System.Drawing.Point(19, 11)
        Me.DataGridView5.MultiSelect = False
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.ReadOnly = True
        Me.DataGridView5.RowHeadersVisible = False
        Me.DataGridView5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView5.Size = New System.Drawing.Size(510, 353)
        Me.DataGridView5.TabIndex = 438
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.HeaderText = "SEC"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn1.Width = 40
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Sinifi"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 50
        '
        'Column4
        '
        Me.Column4.HeaderText = "Ders Adi"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 150
        '
        'Column5
        '
        Me.Column5.HeaderText = "Ogretmeni"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 150
        '
        'Column1
        '
        Me.Column1.HeaderText = "HDS"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 40
        '
        'Column2
        '
        Me.Column2.HeaderText = "Ogr.Say."
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 60
        '
        'Column3
        '
        Me.Column3.HeaderText = "derinkodu"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Visible = False
        '
        'Column6
        '
        Me.Column6.HeaderText = "ders_kisa_ad"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Visible = False
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(285, 260)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 450
        Me.ExcelBekle.Text = "Isleminiz Gerceklestiriliyor..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyin..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OgretmenlerDataGridView
        '
        Me.OgretmenlerDataGridView.AllowUserToAddRows = False
        Me.OgretmenlerDataGridView.AutoGenerateColumns = False
        Me.OgretmenlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgretmenlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.OgretmenlerDataGridView.DataSource = Me.OgretmenlerBindingSource
        Me.OgretmenlerDataGridView.Location = New System.Drawing.Point(830, 104)
        Me.OgretmenlerDataGridView.Name = "OgretmenlerDataGridView"
        Me.OgretmenlerDataGridView.Size = New System.Drawing.Size(93, 43)
        Me.OgretmenlerDataGridView.TabIndex = 450
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn10.HeaderText = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "adi_soyadi"
        Me.DataGridViewTextBoxColumn11.HeaderText = "adi_soyadi"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "bransi"
        Me.DataGridViewTextBoxColumn12.HeaderText = "bransi"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "secen_ogr_say"
        Me.DataGridViewTextBoxColumn13.HeaderText = "secen_ogr_say"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'OgretmenlerBindingSource
        '
        Me.OgretmenlerBindingSource.DataMember = "ogretmenler"
        Me.OgretmenlerBindingSource.DataSource = Me.Veriler_belnodorDataSet
        '
        'Sabit_bilgilerDataGridView
        '
        Me.Sabit_bilgilerDataGridView.AllowUserToAddRows = False
        Me.Sabit_bilgilerDataGridView.AutoGenerateColumns = False
        Me.Sabit_bilgilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Sabit_bilgilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30})
        Me.Sabit_bilgilerDataGridView.DataSource = Me.Sabit_bilgilerBindingSource
        Me.Sabit_bilgilerDataGridView.Location = New System.Drawing.Point(830, 155)
        Me.Sabit_bilgilerDataGridView.Name = "Sabit_bilgilerDataGridView"
        Me.Sabit_bilgilerDataGridView.Size = New System.Drawing.Size(184, 58)
        Me.Sabit_bilgilerDataGridView.TabIndex = 450
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "maksimum_ders_bes"
        Me.DataGridViewTextBoxColumn14.HeaderText = "maksimum_ders_bes"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "maksimum_ders_alti"
        Me.DataGridViewTextBoxColumn15.HeaderText = "maksimum_ders_alti"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "maksimum_ders_yedi"
        Me.DataGridViewTextBoxColumn16.HeaderText = "maksimum_ders_yedi"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "maksimum_ders_sekiz"
        Me.DataGridViewTextBoxColumn17.HeaderText = "maksimum_ders_sekiz"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "maksimum_ders_dokuz"
        Me.DataGridViewTextBoxColumn18.HeaderText = "maksimum_ders_dokuz"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "maksimum_ders_on"
        Me.DataGridViewTextBoxColumn19.HeaderText = "maksimum_ders_on"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "maksimum_ders_onbir"
        Me.DataGridViewTextBoxColumn20.HeaderText = "maksimum_ders_onbir"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "maksimum_ders_oniki"
        Me.DataGridViewTextBoxColumn21.HeaderText = "maksimum_ders_oniki"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "acilacak_saat_bes"
        Me.DataGridViewTextBoxColumn22.HeaderText = "acilacak_saat_bes"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "acilacak_saat_alti"
        Me.DataGridViewTextBoxColumn23.HeaderText = "acilacak_saat_alti"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "acilacak_saat_yedi"
        Me.DataGridViewTextBoxColumn24.HeaderText = "acilacak_saat_yedi"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "acilacak_saat_sekiz"
        Me.DataGridViewTextBoxColumn25.HeaderText = "acilacak_saat_sekiz"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "acilacak_saat_dokuz"
        Me.DataGridViewTextBoxColumn26.HeaderText = "acilacak_saat_dokuz"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "acilacak_saat_on"
        Me.DataGridViewTextBoxColumn27.HeaderText = "acilacak_saat_on"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "acilacak_saat_onbir"
        Me.DataGridViewTextBoxColumn28.HeaderText = "acilacak_saat_onbir"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "acilacak_saat_oniki"
        Me.DataGridViewTextBoxColumn29.HeaderText = "acilacak_saat_oniki"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "maksimum_saat_ogretmen"
        Me.DataGridViewTextBoxColumn30.HeaderText = "maksimum_saat_ogretmen"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'Sabit_bilgilerBindingSource
        '
        Me.Sabit_bilgilerBindingSource.DataMember = "sabit_bilgiler"
        Me.Sabit_bilgilerBindingSource.DataSource = Me.Veriler_belnodorDataSet
        '
        'SecimlerDataGridView
        '
        Me.SecimlerDataGridView.AllowUserToAddRows = False
        Me.SecimlerDataGridView.AutoGenerateColumns = False
        Me.SecimlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SecimlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39})
        Me.SecimlerDataGridView.DataSource = Me.SecimlerBindingSource
        Me.SecimlerDataGridView.Location = New System.Drawing.Point(830, 219)
        Me.SecimlerDataGridView.Name = "SecimlerDataGridView"
        Me.SecimlerDataGridView.Size = New System.Drawing.Size(126, 47)
        Me.SecimlerDataGridView.TabIndex = 450
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "secim_kodu"
        Me.DataGridViewTextBoxColumn31.HeaderText = "secim_kodu"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "sinif"
        Me.DataGridViewTextBoxColumn32.HeaderText = "sinif"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "sinif_adi"
        Me.DataGridViewTextBoxColumn33.HeaderText = "sinif_adi"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "numarasi"
        Me.DataGridViewTextBoxColumn34.HeaderText = "numarasi"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "ogrenci"
        Me.DataGridViewTextBoxColumn35.HeaderText = "ogrenci"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "sectigi_ders_say"
        Me.DataGridViewTextBoxColumn36.HeaderText = "sectigi_ders_say"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "dersin_adi"
        Me.DataGridViewTextBoxColumn37.HeaderText = "dersin_adi"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "ogretmen"
        Me.DataGridViewTextBoxColumn38.HeaderText = "ogretmen"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "secen_ogr_say"
        Me.DataGridViewTextBoxColumn39.HeaderText = "secen_ogr_say"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'SecimlerBindingSource
        '
        Me.SecimlerBindingSource.DataMember = "secimler"
        Me.SecimlerBindingSource.DataSource = Me.Veriler_belnodorDataSet
        '
        'SiniflarTableAdapter
        '
        Me.SiniflarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.analizTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ders_programi_ogrenciTableAdapter = Nothing
        Me.TableAdapterManager.ders_programiTableAdapter = Nothing
        Me.TableAdapterManager.derslerTableAdapter = Me.DerslerTableAdapter
        Me.TableAdapterManager.dersliklerTableAdapter = Nothing
        Me.TableAdapterManager.giris_cikis_saatleriTableAdapter = Nothing
        Me.TableAdapterManager.kurulum_bilgiTableAdapter = Nothing
        Me.TableAdapterManager.musait_saatlerTableAdapter = Nothing
        Me.TableAdapterManager.ogrencilerTableAdapter = Nothing
        Me.TableAdapterManager.ogretmen_kapatmaTableAdapter = Nothing
        Me.TableAdapterManager.ogretmenlerTableAdapter = Me.OgretmenlerTableAdapter
        Me.TableAdapterManager.sabit_bilgilerTableAdapter = Nothing
        Me.TableAdapterManager.secimlerTableAdapter = Nothing
        Me.TableAdapterManager.siniflarTableAdapter = Me.SiniflarTableAdapter
        Me.TableAdapterManager.UpdateOrder = Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.yerlesmeyen_derslerTableAdapter = Nothing
        '
        'DerslerTableAdapter
        '
        Me.DerslerTableAdapter.ClearBeforeFill = True
        '
        'OgretmenlerTableAdapter
        '
        Me.OgretmenlerTableAdapter.ClearBeforeFill = True
        '
        'Sabit_bilgilerTableAdapter
        '
        Me.Sabit_bilgilerTableAdapter.ClearBeforeFill = True
        '
        'SecimlerTableAdapter
        '
        Me.SecimlerTableAdapter.ClearBeforeFill = True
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
        'OgrencilerDataGridView
        '
        Me.OgrencilerDataGridView.AllowUserToAddRows = False
        Me.OgrencilerDataGridView.AutoGenerateColumns = False
        Me.OgrencilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgrencilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46})
        Me.OgrencilerDataGridView.DataSource = Me.OgrencilerBindingSource
        Me.OgrencilerDataGridView.Location = New System.Drawing.Point(830, 272)
        Me.OgrencilerDataGridView.Name = "OgrencilerDataGridView"
        Me.OgrencilerDataGridView.Size = New System.Drawing.Size(107, 57)
        Me.OgrencilerDataGridView.TabIndex = 450
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "ogrenci_kodu"
        Me.DataGridViewTextBoxColumn40.HeaderText = "ogrenci_kodu"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "sinifi"
        Me.DataGridViewTextBoxColumn41.HeaderText = "sinifi"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "subesi"
        Me.DataGridViewTextBoxColumn42.HeaderText = "subesi"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "sinif_adi"
        Me.DataGridViewTextBoxColumn43.HeaderText = "sinif_adi"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "numarasi"
        Me.DataGridViewTextBoxColumn44.HeaderText = "numarasi"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "adi_soyadi"
        Me.DataGridViewTextBoxColumn45.HeaderText = "adi_soyadi"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "sectigi_ders_say"
        Me.DataGridViewTextBoxColumn46.HeaderText = "sectigi_ders_say"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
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
        'Yerlesmeyen_derslerBindingSource
        '
        Me.Yerlesmeyen_derslerBindingSource.DataMember = "yerlesmeyen_dersler"
        Me.Yerlesmeyen_derslerBindingSource.DataSource = Me.Veriler_belnodorDataSet
        '
        'Yerlesmeyen_derslerTableAdapter
        '
        Me.Yerlesmeyen_derslerTableAdapter.ClearBeforeFill = True
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(823, 596)
        Me.Controls.Add(Me.OgrencilerDataGridView)
        Me.Controls.Add(Me.SecimlerDataGridView)
        Me.Controls.Add(Me.Sabit_bilgilerDataGridView)
        Me.Controls.Add(Me.OgretmenlerDataGridView)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DerslerDataGridView)
        Me.Controls.Add(Me.SiniflarDataGridView)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ogretmen/Ders Guncelleme"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.SiniflarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SiniflarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Veriler_belnodorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sabit_bilgilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sabit_bilgilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecimlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecimlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ogretmen_kapatmaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ders_programiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ders_programi_ogrenciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yerlesmeyen_derslerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Sinif_adiComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Veriler_belnodorDataSet As Kasif_Belnodor.veriler_belnodorDataSet
    Friend WithEvents SiniflarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SiniflarTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.siniflarTableAdapter
    Friend WithEvents TableAdapterManager As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SiniflarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DerslerTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.derslerTableAdapter
    Friend WithEvents DerslerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DerslerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents OgretmenlerTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ogretmenlerTableAdapter
    Friend WithEvents OgretmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Sabit_bilgilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sabit_bilgilerTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.sabit_bilgilerTableAdapter
    Friend WithEvents Sabit_bilgilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents SecimlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SecimlerTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.secimlerTableAdapter
    Friend WithEvents SecimlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrencilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgrencilerTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ogrencilerTableAdapter
    Friend WithEvents OgrencilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ogretmen_kapatmaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ogretmen_kapatmaTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ogretmen_kapatmaTableAdapter
    Friend WithEvents Ders_programiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ders_programiTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ders_programiTableAdapter
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ders_programi_ogrenciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ders_programi_ogrenciTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ders_programi_ogrenciTableAdapter
    Friend WithEvents Yerlesmeyen_derslerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yerlesmeyen_derslerTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.yerlesmeyen_derslerTableAdapter
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
End Class
