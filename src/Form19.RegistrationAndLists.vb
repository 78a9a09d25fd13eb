Partial Public Class Form19
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Machine code from HDNBUL, set at the start of Baglan. It is shown in TextBox1 whenever the
    ''' user must quote it: a suspended account, no licence days, or after registering.
    ''' </summary>
    Dim HardDiskNo As String


    ''' <summary>
    ''' Number of rows that Ders_Adlari_Doldur copied into Ders_Adlari. Kisa_Ad_Bul searches only
    ''' this many rows.
    ''' </summary>
    Dim Ders_Adi_Sayisi As Integer
    ''' <summary>
    ''' False while the course grids are being cleared and refilled, and True once filling ends. The
    ''' selection handlers check it so they skip partial data.
    ''' </summary>
    Dim kontrol As Boolean

    ''' <summary>
    ''' Row counts of the ders_programi_ogrenci, secimler and ders_programi arrays. Loops over those
    ''' arrays stop at these counts, not at the array bounds.
    ''' </summary>
    Dim dpo_say As Integer
    Dim sec_say As Integer
    Dim ders_programi_say As Integer

    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Veriler_belnodorDataSet As Kasif_Belnodor.veriler_belnodorDataSet
    Friend WithEvents DerslerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DerslerTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.derslerTableAdapter
    Friend WithEvents DerslerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SecimlerTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.secimlerTableAdapter
    Friend WithEvents SecimlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Ders_programi_ogrenciTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ders_programi_ogrenciTableAdapter
    Friend WithEvents Ders_programi_ogrenciDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Ders_programiTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.ders_programiTableAdapter
    Friend WithEvents Ders_programiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label68 As System.Windows.Forms.Label

    ''' <summary>
    ''' Moves Panel5 away from the centre to a fixed position, x 1250 and y 151.
    ''' </summary>
    Public Function Lisans_Ekrani_Kapat()

        Panel5.Left = 1250
        Panel5.Top = 151
        Return (1)

    End Function

    ''' <summary>
    ''' Centres Panel5 in the client area and brings it on top. Example: a 1200 by 800 client and a
    ''' 400 by 300 panel give left 400 and top 250.
    ''' </summary>
    Public Function Lisans_Ekrani_Getir()

        Panel5.Left = (ClientSize.Width - Panel5.Width) / 2
        Panel5.Top = (ClientSize.Height - Panel5.Height) / 2
        Panel5.BringToFront()
        Return (1)

    End Function

    ''' <summary>
    ''' This computer's code: the system's machine id where there is one, else the computer name.
    ''' </summary>
    Public Function HDNBUL() As String

        ' Trim removes surrounding whitespace such as a trailing newline, so the same code results
        ' on every read.
        If IO.File.Exists("/etc/machine-id") Then Return IO.File.ReadAllText("/etc/machine-id").Trim().ToUpper()
        Return UCase(Environment.MachineName)

    End Function

    ''' <summary>
    ''' Blocks until the page started by the latest Navigate finishes. Tag is set to "Loading", and
    ''' messages are pumped until DocumentCompleted sets "Loaded". Tag is then cleared for the next
    ''' call, so call this right after Navigate.
    ''' </summary>
    Public Function BEKLE()

        WebBrowser1.Tag = "Loading"
        Do
            Application.DoEvents()
        Loop Until WebBrowser1.Tag Is "Loaded"
        WebBrowser1.Tag = ""

        Return (1)
    End Function
    Public Function getMacAddress()

        Dim aryNetworkInterface() As System.Net.NetworkInformation.NetworkInterface
        aryNetworkInterface = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
        ' Returns the address of the first interface in the order the system lists them, as hex
        ' digits without separators.
        Return (aryNetworkInterface(0).GetPhysicalAddress.ToString)

    End Function
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' This is the signal that ends BEKLE's wait loop.
        WebBrowser1.Tag = "Loaded"
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Checks the licence through the page loaded into WebBrowser1. It sends the machine code,
    ''' program name and MAC address, waits for the page to answer, then decides from the returned
    ''' fields. False leaves Panel5 showing the reason, except on a connection error, where the
    ''' panel is closed.
    ''' </summary>
    Function Baglan() As Boolean

        Dim giris As String
        Dim Hata_Mesaj As String
        Dim cevap As String
        Dim kalan_gun As Integer

        ' Resets the licence panel to its loading state so nothing from an earlier call still
        ' shows.
        TextBox1.Text = ""
        TextBox1.Visible = False
        Panel6.Visible = False
        Label66.Visible = False
        Label67.Text = "YUKLENIYOR" & vbCr & "LUTFEN BEKLEYINIZ..."

        Lisans_Ekrani_Getir()

        HardDiskNo = HDNBUL()
        WebBrowser1.Navigate(Sayfa_Adresi)
        BEKLE()

        ' These fields form the request. The click on tikla submits it, and the answer comes back
        ' in other fields of the same document.
        WebBrowser1.Document.GetElementById("kodu").SetAttribute("value", HardDiskNo)
        WebBrowser1.Document.GetElementById("program").SetAttribute("value", Program_Adi)
        WebBrowser1.Document.GetElementById("macadres").SetAttribute("value", getMacAddress)
        WebBrowser1.Document.All("tikla").InvokeMember("click")

        ' Polls with no time limit until the page fills in hesap_varmi. DoEvents keeps the form
        ' responsive meanwhile.
        Do
            cevap = WebBrowser1.Document.GetElementById("hesap_varmi").GetAttribute("value")
            Application.DoEvents()
        Loop Until Len(cevap) > 0


        giris = WebBrowser1.Document.GetElementById("aktifmi").GetAttribute("value")

        Dim yenimesaj As String = WebBrowser1.Document.GetElementById("mesaj").GetAttribute("value")

        Hata_Mesaj = WebBrowser1.Document.GetElementById("hata").GetAttribute("value")

        ' The field's string is converted to Integer on assignment, so an empty or non-numeric
        ' value throws here.
        kalan_gun = WebBrowser1.Document.GetElementById("kalan_gun").GetAttribute("value")

        ' A non-empty error field takes precedence over every other answer.
        If Len(Hata_Mesaj) > 0 Then
            MsgBox("          LISANS KONTROLU ICIN BAGLANTI KURULMAYA CALISILIRKEN HATA OLUSTU. HATA DETAYLARI:" & vbCr & vbCr & Hata_Mesaj, MsgBoxStyle.OkOnly, "Hata Olustu")
            Lisans_Ekrani_Kapat()
            Return (False)
        End If

        ' An optional server message. Answering Yes asks the page to delete it through the
        ' mesajsil button so it is not shown again.
        If Len(yenimesaj) > 0 Then
            If MsgBox(yenimesaj & vbCr & vbCr & "          Mesaji Okuduysaniz, Tekrar Goruntulenmemesi Icin Silebilirsiniz. Mesajiniz Silinsin mi?", MsgBoxStyle.YesNo, "1 YENI MESAJINIZ VAR.!") = MsgBoxResult.Yes Then
                WebBrowser1.Document.GetElementById("msc").SetAttribute("value", "bekle")
                WebBrowser1.Document.GetElementById("mesajsil").InvokeMember("click")

                Dim yenimesajac As String
                Do
                    yenimesajac = WebBrowser1.Document.GetElementById("msc").GetAttribute("value")
                    Application.DoEvents()
                Loop Until Trim(yenimesajac) = "bekle"

            End If
        End If

        ' Account status is checked before the licence answer, so aktifmi "H" blocks use whatever
        ' hesap_varmi says.
        If giris = "H" Then
            Label67.Text = "-- HESABINIZ GECICI OLARAK DURDURULMUSTUR --" & vbCr & "0 850 000 00 00" & vbCr & "Numarali Musteri Hizmetlerimizi Arayiniz."
            TextBox1.Text = HardDiskNo
            TextBox1.Visible = True
            Label66.Visible = True
            Return (False)
        Else

            ' When hesap_varmi is "H", the registration panel Panel6 is shown; Button9 handles it.
            If Trim(cevap) = "H" Then

                Panel6.Visible = True
                Return (False)

            End If

            ' "EE" passes only with at least one day left. Example: kalan_gun 0 blocks, while 15
            ' shows "LISANS SURESI : 15 GUN", closes the panel and returns True.
            If Trim(cevap) = "EE" Then
                If kalan_gun <= 0 Then
                    Label67.Text = "-- LISANS SURENIZ YOKTUR --" & vbCr & "Lutfen 0 850 000 00 00" & vbCr & "Numarali Musteri Hizmetlerimizi Arayiniz. Programi Ilk Defa Kullaniyorsaniz Deneme Suresi Talep Edebilir; Kayitli Musterimiz Iseniz, Lisans Surenizi Uzatabilirsiniz."
                    TextBox1.Text = HardDiskNo
                    TextBox1.Visible = True
                    Label66.Visible = True
                    Return (False)
                Else
                    Label68.Visible = True
                    Label68.Text = "LISANS SURESI : " & kalan_gun & " GUN"
                    Lisans_Ekrani_Kapat()
                    Return (True)
                End If
            End If

            ' With "EH", the user is told to request a trial and the panel stays open.
            If Trim(cevap) = "EH" Then
                Label67.Text = "Sistemde Kayitli Lisans Sureniz Yoktur. Lutfen 0 850 000 00 00 Numarali Musteri Hizmetlerimizi Arayarak Deneme Suresi Talebinde Bulununuz."
                Label68.Visible = True
                Label68.Text = "LISANS SURESI : 0 GUN"
                Return (False)


            End If
        End If

        ' Any other combination of answers lets the caller continue and leaves Panel5 where it is.
        Return (True)

    End Function

    ''' <summary>
    ''' Closes the licence panel whatever Baglan returned.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Lisans_Ekrani_Kapat()
    End Sub

    Private Sub Label61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label61.Click
        MsgBox("Okul Kodu, okulunuza verilmis olan ve sizin okulunuzu temsil eden koddur. Her okulun kendine ait bir okul kodu bulunmaktadir. Bu kodu, bagli oldugunuz Milli Egitim Mudurluklerinden ogrenebilirsiniz.", MsgBoxStyle.OkOnly, "BILGILENDIRME")
    End Sub

    ''' <summary>
    ''' Registers the user. The eight fields are checked in order, and the first one that is empty
    ''' after trimming stops with its own message. It writes into the document that Baglan loaded,
    ''' so Baglan must have run first.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        If Len(Trim(TextBox2.Text)) = 0 Then
            MsgBox("Okul Kodu Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If

        If Len(Trim(TextBox3.Text)) = 0 Then
            MsgBox("Okul Adi Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If

        If Len(Trim(TextBox4.Text)) = 0 Then
            MsgBox("Okulun Bulundugu Il Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If

        If Len(Trim(TextBox5.Text)) = 0 Then
            MsgBox("Irtibat Telefonu Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If

        If Len(Trim(TextBox6.Text)) = 0 Then
            MsgBox("Kullanici Adi Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If

        If Len(Trim(TextBox7.Text)) = 0 Then
            MsgBox("Mail Adresi Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If


        If Len(Trim(TextBox8.Text)) = 0 Then
            MsgBox("Okul Muduru Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If

        If Len(Trim(TextBox9.Text)) = 0 Then
            MsgBox("Kullanici Telefonu Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If

        ' Values are trimmed again on the way out so spaces typed around them are not sent.
        WebBrowser1.Document.GetElementById("okul_kod").SetAttribute("value", Trim(TextBox2.Text))
        WebBrowser1.Document.GetElementById("okul_adi").SetAttribute("value", Trim(TextBox3.Text))
        WebBrowser1.Document.GetElementById("ili").SetAttribute("value", Trim(TextBox4.Text))
        WebBrowser1.Document.GetElementById("telefon").SetAttribute("value", Trim(TextBox5.Text))
        WebBrowser1.Document.GetElementById("yetkili_adi").SetAttribute("value", Trim(TextBox6.Text))
        WebBrowser1.Document.GetElementById("maili").SetAttribute("value", Trim(TextBox7.Text))
        WebBrowser1.Document.GetElementById("mudur").SetAttribute("value", Trim(TextBox8.Text))
        WebBrowser1.Document.GetElementById("macadres").SetAttribute("value", getMacAddress)
        WebBrowser1.Document.GetElementById("med").SetAttribute("value", "YOUR_APP_KEY")
        WebBrowser1.Document.GetElementById("telefon_kullanici").SetAttribute("value", Trim(TextBox9.Text))

        WebBrowser1.Document.All("panelden_kayit").InvokeMember("click")
        Dim cev As String

        ' Like Baglan, waits with no time limit until the page fills in kay_cev.
        Do
            cev = WebBrowser1.Document.GetElementById("kay_cev").GetAttribute("value")
            Application.DoEvents()
        Loop Until Len(cev) > 0


        If Trim(cev) = "HATA" Then
            MsgBox("Kullanici Kaydiniz Gerceklestirilirken Bir Hata Olustu. Lutfen Daha Sonra Tekrar Deneyiniz.", MsgBoxStyle.OkOnly, "HATA")
            Exit Sub
        End If

        ' Catches a reply made only of spaces, which gets past the polling loop.
        If Len(Trim(cev)) = 0 Then
            MsgBox("Kullanici Kaydiniz Gerceklestirilirken Bir Hata Olustu. Lutfen Daha Sonra Tekrar Deneyiniz.", MsgBoxStyle.OkOnly, "HATA")
            Exit Sub
        End If

        ' Only this exact reply counts as success. "HATA" and every other reply get the same error
        ' message.
        If Trim(cev) = "Mcf8Lhv4" Then

        Else
            MsgBox("Kullanici Kaydiniz Gerceklestirilirken Bir Hata Olustu. Lutfen Daha Sonra Tekrar Deneyiniz.", MsgBoxStyle.OkOnly, "HATA")
            Exit Sub
        End If

        ' On success the registration panel closes and the machine code is shown so the user can
        ' quote it.
        If Trim(cev) = "Mcf8Lhv4" Then
            Panel6.Visible = False
            TextBox1.Text = HardDiskNo
            TextBox1.Visible = True
            Label67.Text = ""
            Label66.Visible = True
            MsgBox("          Kullanici Kaydiniz Olusturuldu. Lutfen 0 850 000 00 00 Numarali Musteri Hizmetlerimizi Arayarak Deneme Suresi Talebinde Bulununuz.")
        End If

    End Sub
    ''' <summary>
    ''' Copies cells 1 and 2 of each DerslerDataGridView row into Ders_Adlari as a key and value
    ''' pair. The dersler table must be filled first, as Dersler_Tablosunu_Doldur does before
    ''' calling this.
    ''' </summary>
    Public Function Ders_Adlari_Doldur()

        Ders_Adi_Sayisi = DerslerDataGridView.Rows.Count
        If DerslerDataGridView.Rows.Count > 0 Then
            For i = 0 To Ders_Adi_Sayisi - 1
                Ders_Adlari(i, 0) = DerslerDataGridView.Rows(i).Cells(1).Value
                Ders_Adlari(i, 1) = DerslerDataGridView.Rows(i).Cells(2).Value
            Next

        End If

        Return (1)

    End Function
    ''' <summary>
    ''' Searches the first Ders_Adi_Sayisi rows in order. The first row whose column 0 equals Uzunad
    ''' returns its column 1, and no match returns "".
    ''' </summary>
    Public Function Kisa_Ad_Bul(ByVal Uzunad As String)

        Dim ad As String
        ad = ""
        If Ders_Adi_Sayisi > 0 Then
            For i = 0 To Ders_Adi_Sayisi - 1
                If Ders_Adlari(i, 0) = Uzunad Then
                    ad = Ders_Adlari(i, 1)
                    Exit For
                End If
            Next
        End If

        Return (ad)

    End Function
    ''' <summary>
    ''' Fills three tables and copies their grids cell by cell into ders_programi_ogrenci, secimler
    ''' and ders_programi. Later methods and the save work on these arrays and counts, not on the
    ''' grids, so this must run before them. Each array needs room for every row and column of its
    ''' grid.
    ''' </summary>
    Public Function Arraya_Ata()

        Dim i As Integer
        Dim j As Integer

        ' Resetting these two counts makes an empty table leave its array treated as empty.
        dpo_say = 0
        sec_say = 0

        Me.Ders_programi_ogrenciTableAdapter.Fill(Me.Veriler_belnodorDataSet.ders_programi_ogrenci)


        If Ders_programi_ogrenciDataGridView.Rows.Count > 0 Then


            dpo_say = Ders_programi_ogrenciDataGridView.Rows.Count
            For i = 0 To dpo_say - 1
                For j = 0 To Ders_programi_ogrenciDataGridView.Columns.Count - 1
                    ders_programi_ogrenci(i, j) = Ders_programi_ogrenciDataGridView.Rows(i).Cells(j).Value
                Next
            Next

        End If


        SecimlerTableAdapter.Fill(Veriler_belnodorDataSet.secimler)

        If SecimlerDataGridView.Rows.Count > 0 Then
            sec_say = SecimlerDataGridView.Rows.Count
            For i = 0 To sec_say - 1
                For j = 0 To SecimlerDataGridView.Columns.Count - 1
                    secimler(i, j) = SecimlerDataGridView.Rows(i).Cells(j).Value
                Next
            Next

        End If

        Me.Ders_programiTableAdapter.Fill(Me.Veriler_belnodorDataSet.ders_programi)

        If Ders_programiDataGridView.Rows.Count > 0 Then


            ders_programi_say = Ders_programiDataGridView.Rows.Count
            For i = 0 To ders_programi_say - 1
                For j = 0 To Ders_programiDataGridView.Columns.Count - 1
                    ders_programi(i, j) = Ders_programiDataGridView.Rows(i).Cells(j).Value
                Next
            Next

        End If


        Return (1)

    End Function
    ''' <summary>
    ''' Counts choices that match the course (column 6), teacher (column 7) and class (column 1) and
    ''' whose group (column 9) is "-". Example: five matching choices, two of them with group "-",
    ''' give 2.
    ''' </summary>
    Public Function Yerlesmeyen_Say(ByVal dersin_adi As String, ByVal ogretmen As String, ByVal sinif As String)

        Dim sayac As Integer
        Dim i As Integer

        sayac = 0
        For i = 0 To sec_say - 1
            If secimler(i, 6) = dersin_adi And secimler(i, 7) = ogretmen And secimler(i, 1) = sinif And secimler(i, 9) = "-" Then
                sayac = sayac + 1
            End If
        Next


        Return (sayac)

    End Function
    ''' <summary>
    ''' Builds the course list in DataGridView5, one row per course with its unplaced count, and
    ''' shows the first course's students in DataGridView1. Label12 gets the number of courses,
    ''' Label16 the sum of column 5, and Label17 the total unplaced.
    ''' </summary>
    Public Function Dersler_Tablosunu_Doldur()


        Dim hds As Integer
        Dim i As Integer
        Dim ss As Integer
        Dim k As Integer
        Dim gs As Integer
        Dim os As Integer
        Dim ys As Integer


        Me.DerslerTableAdapter.Fill(Me.Veriler_belnodorDataSet.dersler)

        Call Ders_Adlari_Doldur()

        kontrol = False

        ' Sorting the binding source reorders DerslerDataGridView. The loop below therefore reads
        ' courses by grup_sayisi, then secen_ogr_say, both ascending, with ties ordered by hds
        ' descending.
        Me.DerslerBindingSource.Sort = "grup_sayisi, secen_ogr_say, hds DESC"

        DataGridView5.Rows.Clear()
        DataGridView1.Rows.Clear()

        If DerslerDataGridView.Rows.Count > 0 Then

            ss = 0
            ys = 0
            For i = 0 To DerslerDataGridView.Rows.Count - 1

                hds = DerslerDataGridView.Rows(i).Cells(4).Value
                os = DerslerDataGridView.Rows(i).Cells(5).Value
                gs = DerslerDataGridView.Rows(i).Cells(7).Value

                ' The arguments come from cells 1, 6 and 3. DataGridView5 holds them at positions
                ' 4, 5 and 3, which Ders_Ogrencilerini_Dagit reads back to filter the choices.
                k = Yerlesmeyen_Say(DerslerDataGridView.Rows(i).Cells(1).Value, DerslerDataGridView.Rows(i).Cells(6).Value, DerslerDataGridView.Rows(i).Cells(3).Value)

                ' Example: two courses with column 5 values 12 and 8 and unplaced counts 3 and 0
                ' give ss 20 and ys 3.
                ss = ss + os
                ys = ys + k

                ' The leading False fills a Boolean first column, which shifts every other value
                ' one place right compared with DataGridView2.
                DataGridView5.Rows.Add(False, DerslerDataGridView.Rows(i).Cells(0).Value, DerslerDataGridView.Rows(i).Cells(2).Value, DerslerDataGridView.Rows(i).Cells(3).Value, DerslerDataGridView.Rows(i).Cells(1).Value, DerslerDataGridView.Rows(i).Cells(6).Value, hds, gs, os, k)

            Next

            ' The students of row 0 are loaded by the explicit call below.
            DataGridView5.Rows(0).Selected = True


            Call Ders_Ogrencilerini_Dagit(0, "a")
        Else
            MsgBox("          Sisteme Kayitli Hicbir Ders Bulunamadi.", MsgBoxStyle.OkOnly, "UYARI")
            Me.Close()
        End If


        kontrol = True

        Label12.Text = DataGridView5.Rows.Count
        Label16.Text = ss
        Label17.Text = ys

        Return (1)

    End Function
    ''' <summary>
    ''' Does the same build into DataGridView2, selects row sat and lists its students in
    ''' DataGridView3. Totals go to Label23, Label22 and Label21. It does not reload Ders_Adlari, so
    ''' Kisa_Ad_Bul keeps the pairs from the last Dersler_Tablosunu_Doldur. sat must be a valid row
    ''' index.
    ''' </summary>
    Public Function Dersler_Tablosunu_Doldur_Manuel_Ekran(ByVal sat As Integer)


        Dim hds As Integer
        Dim i As Integer
        Dim ss As Integer
        Dim k As Integer
        Dim gs As Integer
        Dim os As Integer
        Dim ys As Integer


        Me.DerslerTableAdapter.Fill(Me.Veriler_belnodorDataSet.dersler)

        kontrol = False

        Me.DerslerBindingSource.Sort = "grup_sayisi, secen_ogr_say, hds DESC"

        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()

        If DerslerDataGridView.Rows.Count > 0 Then

            ss = 0
            ys = 0
            For i = 0 To DerslerDataGridView.Rows.Count - 1

                hds = DerslerDataGridView.Rows(i).Cells(4).Value
                os = DerslerDataGridView.Rows(i).Cells(5).Value
                gs = DerslerDataGridView.Rows(i).Cells(7).Value
                k = Yerlesmeyen_Say(DerslerDataGridView.Rows(i).Cells(1).Value, DerslerDataGridView.Rows(i).Cells(6).Value, DerslerDataGridView.Rows(i).Cells(3).Value)

                ss = ss + os
                ys = ys + k


                ' There is no leading Boolean here. Column 2 is therefore the class, 3 the course,
                ' 4 the teacher and 8 the unplaced count, and the drag-drop code relies on these
                ' positions.
                DataGridView2.Rows.Add(DerslerDataGridView.Rows(i).Cells(0).Value, DerslerDataGridView.Rows(i).Cells(2).Value, DerslerDataGridView.Rows(i).Cells(3).Value, DerslerDataGridView.Rows(i).Cells(1).Value, DerslerDataGridView.Rows(i).Cells(6).Value, hds, gs, os, k)

            Next

            DataGridView2.Rows(sat).Selected = True


            Call Ders_Ogrencilerini_Dagit(sat, "b")

        Else
            MsgBox("          Sisteme Kayitli Hicbir Ders Bulunamadi.", MsgBoxStyle.OkOnly, "UYARI")
            Me.Close()
        End If


        kontrol = True

        Label23.Text = DataGridView2.Rows.Count
        Label22.Text = ss
        Label21.Text = ys

        Return (1)

    End Function
    ''' <summary>
    ''' Lists the students of one course row. It copies course, teacher and class into labels, then
    ''' adds every matching choice from secimler. tur "a" uses DataGridView5 and DataGridView1; any
    ''' other value uses DataGridView2 and DataGridView3 and also clears the per-student grids and
    ''' labels.
    ''' </summary>
    Public Function Ders_Ogrencilerini_Dagit(ByVal satir As Integer, ByVal tur As Char)

        Dim i As Integer
        Dim t As Integer


        If tur = "a" Then
            Label13.Text = DataGridView5.Rows(satir).Cells(4).Value
            Label14.Text = DataGridView5.Rows(satir).Cells(5).Value
            Label15.Text = DataGridView5.Rows(satir).Cells(3).Value
            DataGridView1.Rows.Clear()
            For i = 0 To sec_say - 1
                If secimler(i, 6) = Label13.Text And secimler(i, 7) = Label14.Text And secimler(i, 1) = Label15.Text Then

                    ' Column 5 is stored as Integer so the descending sort is numeric; as text,
                    ' "9" would sort above "12".
                    t = secimler(i, 5)

                    ' Adds choice columns 2, 3 and 4, then the group from column 9, the count, and
                    ' the choice key from column 0 last.
                    DataGridView1.Rows.Add(secimler(i, 2), secimler(i, 3), secimler(i, 4), secimler(i, 9), t, secimler(i, 0))

                End If
            Next

            DataGridView1.Sort(DataGridView1.Columns(4), System.ComponentModel.ListSortDirection.Descending)

        Else
            Label35.Text = DataGridView2.Rows(satir).Cells(3).Value
            Label34.Text = DataGridView2.Rows(satir).Cells(4).Value
            Label33.Text = DataGridView2.Rows(satir).Cells(2).Value

            DataGridView3.Rows.Clear()
            ' With a new course, the previous student's courses and groups no longer apply.
            DataGridView4.Rows.Clear()
            DataGridView6.Rows.Clear()


            Label44.Text = ""
            Label45.Text = ""
            Label46.Text = ""

            For i = 0 To sec_say - 1
                If secimler(i, 6) = Label35.Text And secimler(i, 7) = Label34.Text And secimler(i, 1) = Label33.Text Then
                    t = secimler(i, 5)

                    DataGridView3.Rows.Add(secimler(i, 2), secimler(i, 3), secimler(i, 4), secimler(i, 9), t, secimler(i, 0))


                End If
            Next

            DataGridView3.Sort(DataGridView3.Columns(4), System.ComponentModel.ListSortDirection.Descending)
            ' Sorting leaves the current row selected. Clearing it keeps any student from looking
            ' chosen until the user clicks.
            If DataGridView3.CurrentRow IsNot Nothing Then DataGridView3.CurrentRow.Selected = False

        End If

        Return (1)

    End Function


End Class
