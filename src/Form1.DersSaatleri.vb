Imports WMPLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Player that receives the playlist MelodiListesiniGuncelle builds from the file names in
    ''' DataGridView3.
    ''' </summary>
    Dim Player2 As New WMPLib.WindowsMediaPlayer
    ''' <summary>
    ''' Index in DataGridView5 of the next bell still to ring today. SiradakiniBul sets it, and
    ''' leaves it at -1 when no bell time later than now is found.
    ''' </summary>
    Dim SiradakiZilSatirNo As Integer

    ''' <summary>
    ''' DERS rows are loaded into this dataset one weekday at a time by GuneGoreBul. After each
    ''' fill, the code reads them back through DERSDataGridView.
    ''' </summary>
    Friend WithEvents DatabaseDataSet As zil.databaseDataSet
    Friend WithEvents DERSTableAdapter As zil.databaseDataSetTableAdapters.DERSTableAdapter
    Friend WithEvents DERSDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Week-wide edit grid filled by Saat_Doldur. Its columns are 0 id, 1 day name, 2 lesson
    ''' number, then time and melody pairs: student entry at 3 and 4, teacher entry at 5 and 6,
    ''' break at 7 and 8.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Loads DataGridView1's current row into the edit controls, so a row must be current. TextBox2
    ''' keeps the id used by Guncelle, and TextBox3 keeps the row index so duzenlemeyi_kaydet can
    ''' write the edited values back into the same grid row.
    ''' </summary>
    Public Function Yana_Tasi()
        TextBox2.Text = DataGridView1.CurrentRow.Cells(0).Value
        TextBox3.Text = DataGridView1.CurrentRow.Index
        TextBox1.Text = DataGridView1.CurrentRow.Cells(1).Value
        NumericUpDown1.Value = DataGridView1.CurrentRow.Cells(2).Value
        DateTimePicker1.Text = DataGridView1.CurrentRow.Cells(3).Value
        DateTimePicker2.Text = DataGridView1.CurrentRow.Cells(5).Value
        DateTimePicker3.Text = DataGridView1.CurrentRow.Cells(7).Value

        Dim Sira As Integer
        Dim Bulundu As Boolean
        Dim MelodiAdi As String = DataGridView1.CurrentRow.Cells(4).Value
        Bulundu = False
        ' The loop does not stop at a match, so with duplicate entries the last matching index
        ' stays selected. With an empty list, the loop body never runs and the melody is added
        ' below.
        For Sira = 0 To ComboBox4.Items.Count - 1
            If ComboBox4.Items(Sira) = MelodiAdi Then
                ComboBox4.SelectedIndex = Sira
                Bulundu = True
            End If
        Next
        ' A melody name missing from the list is appended and selected, so the stored value is
        ' shown rather than lost. The list grows by one each time this happens.
        If Bulundu = False Then
            ComboBox4.Items.Add(MelodiAdi)
            ComboBox4.SelectedIndex = ComboBox4.Items.Count - 1
        End If

        ' Same match-or-append step for the teacher-entry melody in column 6.
        MelodiAdi = DataGridView1.CurrentRow.Cells(6).Value
        Bulundu = False
        For Sira = 0 To ComboBox1.Items.Count - 1
            If ComboBox1.Items(Sira) = MelodiAdi Then
                ComboBox1.SelectedIndex = Sira
                Bulundu = True
            End If
        Next
        If Bulundu = False Then
            ComboBox1.Items.Add(MelodiAdi)
            ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1
        End If

        ' Same step again for the break melody in column 8.
        MelodiAdi = DataGridView1.CurrentRow.Cells(8).Value
        Bulundu = False
        For Sira = 0 To ComboBox2.Items.Count - 1
            If ComboBox2.Items(Sira) = MelodiAdi Then
                ComboBox2.SelectedIndex = Sira
                Bulundu = True
            End If
        Next
        If Bulundu = False Then
            ComboBox2.Items.Add(MelodiAdi)
            ComboBox2.SelectedIndex = ComboBox2.Items.Count - 1
        End If

        Return 1
    End Function

    ''' <summary>
    ''' Rebuilds today's bell list and finds the next bell. It fills DERS with today's rows, orders
    ''' them by lesson number and writes three rows per lesson into DataGridView5. The first time
    ''' whose text is later than now becomes the next bell: it is shown in Label22 and its row index
    ''' goes into SiradakiZilSatirNo.
    ''' </summary>
    Public Function SiradakiniBul()
        ' Reset first, so the label keeps this placeholder when no later time exists today.
        Label22.Text = "--:--:--"
        ' DayOfWeek counts from Sunday as 0, so 0 maps to Pazar and 1 to Pazartesi. The day names
        ' must match what GuneGoreBul filters on.
        Dim GunNo As Integer = Today.DayOfWeek
        Dim Bulundu As Boolean
        Dim Gun As String
        If GunNo = 0 Then
            Gun = "Pazar"
        End If
        If GunNo = 1 Then
            Gun = "Pazartesi"
        End If
        If GunNo = 2 Then
            Gun = "Sali"
        End If
        If GunNo = 3 Then
            Gun = "Carsamba"
        End If
        If GunNo = 4 Then
            Gun = "Persembe"
        End If
        If GunNo = 5 Then
            Gun = "Cuma"
        End If
        If GunNo = 6 Then
            Gun = "Cumartesi"
        End If

        DERSTableAdapter.GuneGoreBul(DatabaseDataSet.DERS, Gun)
        ' Sorting by column 2 (lesson number) fixes the order in which rows are scanned. The next
        ' bell is therefore the first qualifying time in lesson order, not the smallest qualifying
        ' time.
        DERSDataGridView.Sort(DERSDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)

        DataGridView5.Rows.Clear()

        ' Reset before the scan, so a day with no rows, or with every time already past, leaves
        ' -1.
        SiradakiZilSatirNo = -1
        Bulundu = False
        Dim Sira As Integer
        Dim ZamanStr As String
        If DERSDataGridView.Rows.Count > 0 Then
            For Sira = 0 To DERSDataGridView.Rows.Count - 1
                ' DERS column 3 is the student-entry time; it is paired with melody column 6 in
                ' the row added below.
                DateTimePicker6.Value = DERSDataGridView.Rows(Sira).Cells(3).Value
                If Bulundu = False Then
                    ZamanStr = TimeOfDay
                    ' The comparison is between texts, so it follows clock order only while
                    ' TimeOfDay's text and the picker text share the same fixed-width layout. For
                    ' example, at 10:15:00 with times 10:00:00, 10:10:00 and 10:50:00, only the
                    ' third passes, giving index 2 and the label 10:50:00.
                    If ZamanStr < DateTimePicker6.Text.ToString Then
                        ' Rows.Count is read before the Add below, so it equals the index that the
                        ' row about to be added will get.
                        SiradakiZilSatirNo = DataGridView5.Rows.Count
                        Label22.Text = DateTimePicker6.Text
                        Bulundu = True
                    End If
                End If
                DataGridView5.Rows.Add(DateTimePicker6.Text, DERSDataGridView.Rows(Sira).Cells(6).Value, "Ogrenci Giris Zili Caliyor.!")
                ' Teacher-entry time in DERS column 4, paired with melody column 7.
                DateTimePicker6.Value = DERSDataGridView.Rows(Sira).Cells(4).Value
                If Bulundu = False Then
                    ZamanStr = TimeOfDay
                    If ZamanStr < DateTimePicker6.Text.ToString Then
                        SiradakiZilSatirNo = DataGridView5.Rows.Count
                        Label22.Text = DateTimePicker6.Text
                        Bulundu = True
                    End If
                End If
                DataGridView5.Rows.Add(DateTimePicker6.Text, DERSDataGridView.Rows(Sira).Cells(7).Value, "Ogretmen Giris Zili Caliyor.!")
                ' Break time in DERS column 5, paired with melody column 8.
                DateTimePicker6.Value = DERSDataGridView.Rows(Sira).Cells(5).Value
                If Bulundu = False Then
                    ZamanStr = TimeOfDay
                    If ZamanStr < DateTimePicker6.Text.ToString Then
                        SiradakiZilSatirNo = DataGridView5.Rows.Count
                        Label22.Text = DateTimePicker6.Text
                        Bulundu = True
                    End If
                End If
                DataGridView5.Rows.Add(DateTimePicker6.Text, DERSDataGridView.Rows(Sira).Cells(8).Value, "Teneffus Zili Caliyor.!")
            Next
        Else
            Label22.Text = "--:--:--"
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Rebuilds the player's playlist from the file names in DataGridView3 column 0. When that grid
    ''' is empty, the current playlist is left unchanged.
    ''' </summary>
    Public Function MelodiListesiniGuncelle()
        Melodi_Islem("dur")
        If DataGridView3.Rows.Count > 0 Then
            Dim Sira As Integer
            Dim CalmaListesi As WMPLib.IWMPPlaylist = Player2.newPlaylist("MyList", "")
            For Sira = 0 To DataGridView3.Rows.Count - 1
                ' The path is built from the process's current directory, so the files are found
                ' only when the program runs with the MELODI folder beneath its working directory.
                CalmaListesi.appendItem(Player2.newMedia(My.Computer.FileSystem.CurrentDirectory & "/MELODI/" & DataGridView3.Rows(Sira).Cells(0).Value))
            Next
            ' Melodi_Islem("dur") is called again after the new playlist is assigned, so that call
            ' also applies to the new playlist.
            Player2.currentPlaylist = CalmaListesi
            Melodi_Islem("dur")
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Fills DataGridView1 with every weekday's rows, Monday through Sunday, each day sorted by
    ''' lesson number. DERS columns 0,1,2,3,6,4,7,5,8 are reordered so each time sits next to its
    ''' melody. The same DERS table is reused for every day, so each day's rows are copied out
    ''' before the next fill.
    ''' </summary>
    Public Function Saat_Doldur()
        ' Clearing first keeps repeated calls, such as those after a delete, from duplicating
        ' rows.
        DataGridView1.Rows.Clear()

        DERSTableAdapter.GuneGoreBul(DatabaseDataSet.DERS, "Pazartesi")
        DERSDataGridView.Sort(DERSDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        Dim Sira As Integer
        If DERSDataGridView.Rows.Count > 0 Then
            For Sira = 0 To DERSDataGridView.Rows.Count - 1
                DataGridView1.Rows.Add(DERSDataGridView.Rows(Sira).Cells(0).Value, DERSDataGridView.Rows(Sira).Cells(1).Value, DERSDataGridView.Rows(Sira).Cells(2).Value, DERSDataGridView.Rows(Sira).Cells(3).Value, DERSDataGridView.Rows(Sira).Cells(6).Value, DERSDataGridView.Rows(Sira).Cells(4).Value, DERSDataGridView.Rows(Sira).Cells(7).Value, DERSDataGridView.Rows(Sira).Cells(5).Value, DERSDataGridView.Rows(Sira).Cells(8).Value)
            Next
        End If

        DERSTableAdapter.GuneGoreBul(DatabaseDataSet.DERS, "Sali")
        DERSDataGridView.Sort(DERSDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        If DERSDataGridView.Rows.Count > 0 Then
            For Sira = 0 To DERSDataGridView.Rows.Count - 1
                DataGridView1.Rows.Add(DERSDataGridView.Rows(Sira).Cells(0).Value, DERSDataGridView.Rows(Sira).Cells(1).Value, DERSDataGridView.Rows(Sira).Cells(2).Value, DERSDataGridView.Rows(Sira).Cells(3).Value, DERSDataGridView.Rows(Sira).Cells(6).Value, DERSDataGridView.Rows(Sira).Cells(4).Value, DERSDataGridView.Rows(Sira).Cells(7).Value, DERSDataGridView.Rows(Sira).Cells(5).Value, DERSDataGridView.Rows(Sira).Cells(8).Value)
            Next
        End If

        DERSTableAdapter.GuneGoreBul(DatabaseDataSet.DERS, "Carsamba")
        DERSDataGridView.Sort(DERSDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        If DERSDataGridView.Rows.Count > 0 Then
            For Sira = 0 To DERSDataGridView.Rows.Count - 1
                DataGridView1.Rows.Add(DERSDataGridView.Rows(Sira).Cells(0).Value, DERSDataGridView.Rows(Sira).Cells(1).Value, DERSDataGridView.Rows(Sira).Cells(2).Value, DERSDataGridView.Rows(Sira).Cells(3).Value, DERSDataGridView.Rows(Sira).Cells(6).Value, DERSDataGridView.Rows(Sira).Cells(4).Value, DERSDataGridView.Rows(Sira).Cells(7).Value, DERSDataGridView.Rows(Sira).Cells(5).Value, DERSDataGridView.Rows(Sira).Cells(8).Value)
            Next
        End If

        DERSTableAdapter.GuneGoreBul(DatabaseDataSet.DERS, "Persembe")
        DERSDataGridView.Sort(DERSDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        If DERSDataGridView.Rows.Count > 0 Then
            For Sira = 0 To DERSDataGridView.Rows.Count - 1
                DataGridView1.Rows.Add(DERSDataGridView.Rows(Sira).Cells(0).Value, DERSDataGridView.Rows(Sira).Cells(1).Value, DERSDataGridView.Rows(Sira).Cells(2).Value, DERSDataGridView.Rows(Sira).Cells(3).Value, DERSDataGridView.Rows(Sira).Cells(6).Value, DERSDataGridView.Rows(Sira).Cells(4).Value, DERSDataGridView.Rows(Sira).Cells(7).Value, DERSDataGridView.Rows(Sira).Cells(5).Value, DERSDataGridView.Rows(Sira).Cells(8).Value)
            Next
        End If

        DERSTableAdapter.GuneGoreBul(DatabaseDataSet.DERS, "Cuma")
        DERSDataGridView.Sort(DERSDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        If DERSDataGridView.Rows.Count > 0 Then
            For Sira = 0 To DERSDataGridView.Rows.Count - 1
                DataGridView1.Rows.Add(DERSDataGridView.Rows(Sira).Cells(0).Value, DERSDataGridView.Rows(Sira).Cells(1).Value, DERSDataGridView.Rows(Sira).Cells(2).Value, DERSDataGridView.Rows(Sira).Cells(3).Value, DERSDataGridView.Rows(Sira).Cells(6).Value, DERSDataGridView.Rows(Sira).Cells(4).Value, DERSDataGridView.Rows(Sira).Cells(7).Value, DERSDataGridView.Rows(Sira).Cells(5).Value, DERSDataGridView.Rows(Sira).Cells(8).Value)
            Next
        End If

        DERSTableAdapter.GuneGoreBul(DatabaseDataSet.DERS, "Cumartesi")
        DERSDataGridView.Sort(DERSDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        If DERSDataGridView.Rows.Count > 0 Then
            For Sira = 0 To DERSDataGridView.Rows.Count - 1
                DataGridView1.Rows.Add(DERSDataGridView.Rows(Sira).Cells(0).Value, DERSDataGridView.Rows(Sira).Cells(1).Value, DERSDataGridView.Rows(Sira).Cells(2).Value, DERSDataGridView.Rows(Sira).Cells(3).Value, DERSDataGridView.Rows(Sira).Cells(6).Value, DERSDataGridView.Rows(Sira).Cells(4).Value, DERSDataGridView.Rows(Sira).Cells(7).Value, DERSDataGridView.Rows(Sira).Cells(5).Value, DERSDataGridView.Rows(Sira).Cells(8).Value)
            Next
        End If

        DERSTableAdapter.GuneGoreBul(DatabaseDataSet.DERS, "Pazar")
        DERSDataGridView.Sort(DERSDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        If DERSDataGridView.Rows.Count > 0 Then
            For Sira = 0 To DERSDataGridView.Rows.Count - 1
                DataGridView1.Rows.Add(DERSDataGridView.Rows(Sira).Cells(0).Value, DERSDataGridView.Rows(Sira).Cells(1).Value, DERSDataGridView.Rows(Sira).Cells(2).Value, DERSDataGridView.Rows(Sira).Cells(3).Value, DERSDataGridView.Rows(Sira).Cells(6).Value, DERSDataGridView.Rows(Sira).Cells(4).Value, DERSDataGridView.Rows(Sira).Cells(7).Value, DERSDataGridView.Rows(Sira).Cells(5).Value, DERSDataGridView.Rows(Sira).Cells(8).Value)
            Next
        End If

        ' Selecting the first row gives the edit and delete actions a row to work on after a
        ' reload.
        If DataGridView1.Rows.Count > 0 Then DataGridView1.Rows(0).Selected = True
        Return 1
    End Function
    ''' <summary>
    ''' Deletes the single row whose id is in the current row's column 0, after the user confirms.
    ''' Any answer other than No proceeds. A declined prompt returns Nothing rather than 1.
    ''' </summary>
    Public Function secili_satiri_sil()
        ' Guard for an empty grid, where CurrentRow could not supply an id.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("Tabloda Hicbir Veri Bulunamadi", MsgBoxStyle.OkOnly, "UYARI")
            Return 1
        End If
        Dim MesajInt As Integer = DataGridView1.CurrentRow.Cells(0).Value
        Dim MesajStr1 As String = DataGridView1.CurrentRow.Cells(1).Value
        Dim MesajStr2 As String = DataGridView1.CurrentRow.Cells(2).Value
        If MsgBox(MesajStr1 & " Gunu " & MesajStr2 & ". Saat Bilgisini Silmek Uzeresiniz. Devam Edip Silme Islemini Tamamlamak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Silme Onayi") <> MsgBoxResult.No Then
            DERSTableAdapter.BirSatirSil(MesajInt)
            ' Reload the week grid first, then SiradakiniBul. That order leaves DERS holding
            ' today's rows and redraws the bell list without the deleted times.
            Saat_Doldur()
            SiradakiniBul()
            MsgBox("Satir Basariyla Silindi", MsgBoxStyle.OkOnly, "Islem Basarili")
            Return 1
        End If
    End Function
    ''' <summary>
    ''' Deletes every row whose day name equals the current row's column 1, using GuneGoreSil. It
    ''' confirms and refreshes the same way as the single-row delete.
    ''' </summary>
    Public Function tum_gunu_sil()
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("Tabloda Hicbir Veri Bulunamadi", MsgBoxStyle.OkOnly, "UYARI")
            Return 1
        End If
        Dim MesajInt As Integer = DataGridView1.CurrentRow.Cells(0).Value
        Dim MesajStr1 As String = DataGridView1.CurrentRow.Cells(1).Value
        If MsgBox(MesajStr1 & " Gunune Ait Tum Satirlari Silmek Uzeresiniz. Devam Edip Silme Islemini Tamamlamak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Silme Onayi") <> MsgBoxResult.No Then
            DERSTableAdapter.GuneGoreSil(MesajStr1)
            Saat_Doldur()
            SiradakiniBul()
            MsgBox(MesajStr1 & " Gunune Ait Satirlar Basariyla Silindi", MsgBoxStyle.OkOnly, "Islem Basarili")
            Return 1
        End If
    End Function
    ''' <summary>
    ''' Deletes all DERS rows through TumunuSil after one confirmation. It still requires a
    ''' non-empty grid before asking.
    ''' </summary>
    Public Function tamamini_sil()
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("Tabloda Hicbir Veri Bulunamadi", MsgBoxStyle.OkOnly, "UYARI")
            Return 1
        End If
        Dim MesajInt As Integer = DataGridView1.CurrentRow.Cells(0).Value
        If MsgBox("Tabloda Bulunan Tum Bilgiler Silinecektir. Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") <> MsgBoxResult.No Then
            DERSTableAdapter.TumunuSil()
            Saat_Doldur()
            SiradakiniBul()
            MsgBox("Tum Bilgiler Basariyla Silindi", MsgBoxStyle.OkOnly, "Islem Basarili")
            Return 1
        End If
    End Function
    ''' <summary>
    ''' Saves the controls loaded by Yana_Tasi through Guncelle, with the id from TextBox2 as the
    ''' last argument. It then patches the same DataGridView1 row instead of reloading the whole
    ''' week.
    ''' </summary>
    Public Function duzenlemeyi_kaydet()

        ' An empty id means no row has been loaded into the editor, so nothing is saved.
        If Trim(TextBox2.Text) = "" Then
            Return 1
        End If
        ' Picker texts are converted to Date for Guncelle. The grid below receives the text form,
        ' matching how DateTimePicker text was assigned in Yana_Tasi.
        Dim T1 As Date = DateTimePicker1.Text
        Dim T2 As Date = DateTimePicker2.Text
        Dim T3 As Date = DateTimePicker3.Text
        DERSTableAdapter.Guncelle(Trim(TextBox1.Text), CInt(NumericUpDown1.Value), T1, T2, T3, ComboBox4.Text, ComboBox1.Text, ComboBox2.Text, Trim(TextBox2.Text))
        ' TextBox3 holds the row index captured when the row was loaded. The grid must not be
        ' reloaded or re-sorted between loading and saving, or a different row would be
        ' overwritten.
        DataGridView1.Rows(TextBox3.Text).Cells(2).Value = NumericUpDown1.Value
        DataGridView1.Rows(TextBox3.Text).Cells(3).Value = DateTimePicker1.Text
        DataGridView1.Rows(TextBox3.Text).Cells(4).Value = ComboBox4.Text
        DataGridView1.Rows(TextBox3.Text).Cells(5).Value = DateTimePicker2.Text
        DataGridView1.Rows(TextBox3.Text).Cells(6).Value = ComboBox1.Text
        DataGridView1.Rows(TextBox3.Text).Cells(7).Value = DateTimePicker3.Text
        DataGridView1.Rows(TextBox3.Text).Cells(8).Value = ComboBox2.Text
        ' Recomputed so the next-bell label and today's list reflect the edited times.
        SiradakiniBul()

        Return 1
    End Function
End Class
