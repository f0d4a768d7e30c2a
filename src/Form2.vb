''' <summary>
''' Builds a weekly lesson-and-bell timetable from the form's inputs and writes it to the DERS
''' table. On load it fills the three bell-sound lists from SES rows of types ZIL_A, ZIL_B and
''' ZIL_C. Clicking the button checks the day range, then builds the per-gap list TeneffusSureleri
''' either directly or by laying the gaps out in Form3 for editing. Kaydet then walks each chosen
''' day, inserting one row per lesson and shifting the three times by lesson length plus the gap, so
''' TeneffusSureleri and the day indexes must be set before it runs.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Day names in the same order as the ComboBox1 and ComboBox2 items, so a SelectedIndex picks
    ''' the matching name.
    ''' </summary>
    Dim Gunler(6) As String
    ''' <summary>
    ''' Minutes added after lesson j sit at index j-1; with at most 50 plus 50 lessons, only indexes
    ''' 0 to 99 are ever read.
    ''' </summary>
    Public TeneffusSureleri(110) As Integer

    ''' <summary>
    ''' Set by Button1_Click and read by Kaydet as an inclusive range of Gunler indexes.
    ''' </summary>
    Dim BaslangicGunuIndex As Integer
    Dim BitisGunuIndex As Integer

    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Each call reloads the bound grid with sounds of one type; column 3 is DOSYA, whose
        ' values fill the matching list, and a type with no rows leaves that list with no
        ' selection.
        SESTableAdapter.TipeGoreSec(DatabaseDataSet.SES, "ZIL_A")
        If SESDataGridView.Rows.Count > 0 Then
            Dim i As Integer
            Dim Deger As String
            For i = 0 To SESDataGridView.Rows.Count - 1
                Deger = SESDataGridView.Rows(i).Cells(3).Value
                ComboBox4.Items.Add(Deger)
            Next i
            ComboBox4.SelectedIndex = 0
        End If

        SESTableAdapter.TipeGoreSec(DatabaseDataSet.SES, "ZIL_B")
        If SESDataGridView.Rows.Count > 0 Then
            Dim i As Integer
            Dim Deger As String
            For i = 0 To SESDataGridView.Rows.Count - 1
                Deger = SESDataGridView.Rows(i).Cells(3).Value
                ComboBox5.Items.Add(Deger)
            Next i
            ComboBox5.SelectedIndex = 0
        End If

        SESTableAdapter.TipeGoreSec(DatabaseDataSet.SES, "ZIL_C")
        If SESDataGridView.Rows.Count > 0 Then
            Dim i As Integer
            Dim Deger As String
            For i = 0 To SESDataGridView.Rows.Count - 1
                Deger = SESDataGridView.Rows(i).Cells(3).Value
                ComboBox6.Items.Add(Deger)
            Next i
            ComboBox6.SelectedIndex = 0
        End If

        CheckBox1.Checked = False
        ComboBox1.SelectedIndex = 0
        ' Defaults to the full week, Pazartesi through Pazar.
        ComboBox2.SelectedIndex = 6
        ComboBox3.SelectedIndex = 0

        Gunler(0) = "Pazartesi"
        Gunler(1) = "Sali"
        Gunler(2) = "Carsamba"
        Gunler(3) = "Persembe"
        Gunler(4) = "Cuma"
        Gunler(5) = "Cumartesi"
        Gunler(6) = "Pazar"

        Label14.Visible = False

    End Sub

    Public Function Kaydet()

        Dim OgrenciGirisZili As String = ComboBox4.Text
        Dim OgretmenGirisZili As String = ComboBox5.Text
        Dim TeneffusZili As String = ComboBox6.Text

        Dim Gun As String
        Dim DersSayisi As Integer
        Dim Teneffus As Integer

        Dim SaatOgretmenGiris As Date
        Dim SaatBitis As Date
        Dim DersaBaslangic As Date

        If CheckBox1.Checked Then
            ' Runs before any insert, so the new plan replaces every existing DERS row rather than
            ' adding to it.
            DERSTableAdapter.TumunuSil()
        End If

        For i As Integer = BaslangicGunuIndex To BitisGunuIndex
            Gun = Gunler(i)
            DersSayisi = NumericUpDown1.Value + NumericUpDown3.Value

            ' The time is parsed again from the picker text for every day, so each day restarts at
            ' the same clock time.
            DersaBaslangic = DateTimePicker1.Text
            SaatOgretmenGiris = DersaBaslangic.AddMinutes(NumericUpDown4.Value)
            SaatBitis = SaatOgretmenGiris.AddMinutes(NumericUpDown5.Value)

            For j As Integer = 1 To DersSayisi
                ' Example: start 08:30, NumericUpDown4 at 10 and a 40-minute lesson give 08:30,
                ' 08:40 and 09:20; with a 10-minute break all three move by 50, so lesson 2 gives
                ' 09:20, 09:30 and 10:10.
                DERSTableAdapter.Insert(Gun, j, DersaBaslangic, SaatOgretmenGiris, SaatBitis, OgrenciGirisZili, OgretmenGirisZili, TeneffusZili)
                Try
                    Teneffus = NumericUpDown5.Value + TeneffusSureleri(j - 1)

                    DersaBaslangic = DersaBaslangic.AddMinutes(Teneffus)
                    SaatOgretmenGiris = SaatOgretmenGiris.AddMinutes(Teneffus)
                    SaatBitis = SaatBitis.AddMinutes(Teneffus)
                Catch ex As Exception

                End Try

            Next j
        Next i

        ' Called once, after every selected day has been inserted.
        Form1.Saat_Doldur()
        Form1.SiradakiniBul()
        Label14.Visible = False

        MsgBox("Ders Saatleriniz Basariyla Kaydedildi", MsgBoxStyle.OkOnly, "Islem Basarili")
        Return 1

    End Function

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        BaslangicGunuIndex = ComboBox1.SelectedIndex
        BitisGunuIndex = ComboBox2.SelectedIndex

        ' Day indexes follow the week order, so a range that wraps past Pazar is refused.
        If BaslangicGunuIndex > BitisGunuIndex Then
            MsgBox("Bitis Gunu, Baslangic Gununden Once Olamaz.", MsgBoxStyle.OkOnly, "Uyari")
            Return
        End If

        If MsgBox("Girdiginiz Bilgiler Dogrultusunda Yeni Ders Planiniz Olusturulacaktir. Devam Edip Kayit Islemini Tamamlamak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Kayit Onayi") = MsgBoxResult.No Then
            Return
        End If

        Dim IndexNo As Integer

        If ComboBox3.SelectedIndex = 0 Then

            Label14.Visible = True
            ' Refresh paints the wait label at once, because the inserts that follow run on the UI
            ' thread and block painting until Kaydet hides the label.
            Label14.Refresh()

            Dim i As Integer
            IndexNo = 0

            ' Example: 4 morning and 3 afternoon lessons, a 10-minute break and a 60-minute lunch
            ' fill indexes 0 to 2 with 10, index 3 with 60 and indexes 4 to 5 with 10, one entry
            ' per gap between 7 lessons.
            For i = 0 To NumericUpDown1.Value - 2
                TeneffusSureleri(IndexNo) = NumericUpDown6.Value
                IndexNo += 1
            Next i
            TeneffusSureleri(IndexNo) = NumericUpDown2.Value
            IndexNo += 1
            For i = 0 To NumericUpDown3.Value - 2
                TeneffusSureleri(IndexNo) = NumericUpDown6.Value
                IndexNo += 1
            Next i

        Else

            ' This path puts the same gap layout into Form3's grid for editing and returns without
            ' calling Kaydet here.
            Form3.DataGridView1.Rows.Clear()

            Dim i As Integer
            IndexNo = 0

            For i = 0 To NumericUpDown1.Value - 2
                Form3.DataGridView1.Rows.Add(IndexNo + 1, NumericUpDown6.Value)
                IndexNo += 1
            Next i
            Form3.DataGridView1.Rows.Add("Ogle Arasi", NumericUpDown2.Value)
            IndexNo += 1
            For i = 0 To NumericUpDown3.Value - 2
                Form3.DataGridView1.Rows.Add(IndexNo + 1, NumericUpDown6.Value)
                IndexNo += 1
            Next i

            Form3.ShowDialog()
            Return

        End If


        Kaydet()

    End Sub
End Class
