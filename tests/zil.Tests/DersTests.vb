''' <summary>
''' Drives the lesson-schedule tab of the main form and checks the DERS table and the grid
''' afterwards. Each test passes Calistir a seed routine, which runs on the fresh database before
''' the form opens, and a body that gets the opened form. Stored state is re-read through Dersler,
''' not taken from the form. Dialog answers are queued with Yanitla before the click that opens
''' them, and Basliklar holds the titles in the order they were answered.
''' </summary>
Public Class DersTests

    ''' <summary>
    ''' Seeds two Pazartesi lessons and one Sali lesson. The arguments are day, lesson number, three
    ''' times and three sound files. The assertions below expect the grid to list these rows in that
    ''' order.
    ''' </summary>
    Private Shared Sub Pazartesi_iki_ders()
        Dim dersler As New zil.databaseDataSetTableAdapters.DERSTableAdapter
        dersler.Insert("Pazartesi", 1, #8:00:00 AM#, #8:10:00 AM#, #8:50:00 AM#, "a.mp3", "b.mp3", "c.mp3")
        dersler.Insert("Pazartesi", 2, #9:00:00 AM#, #9:10:00 AM#, #9:50:00 AM#, "a.mp3", "b.mp3", "c.mp3")
        dersler.Insert("Sali", 1, #8:00:00 AM#, #8:10:00 AM#, #8:50:00 AM#, "a.mp3", "b.mp3", "c.mp3")
    End Sub

    <Fact>
    Public Sub Tiklanan_satir_yana_tasinir_ve_duzenlenerek_kaydedilir()
        Calistir(AddressOf Pazartesi_iki_ders,
                 Sub(f)
                     f.TabControl1.SelectedTab = f.TabPage2
                     ' Lets the newly selected tab create and lay out its controls before the grid
                     ' is used.
                     Application.DoEvents()
                     f.DataGridView1.CurrentCell = f.DataGridView1.Rows(1).Cells(1)
                     ' Setting CurrentCell does not raise CellClick, so the handler is invoked
                     ' directly. Row 1 is Pazartesi lesson 2, hence the expected 2 and 09:00 in
                     ' the editors.
                     Tetikle(f.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(1, 1))
                     Assert.Equal(2D, f.NumericUpDown1.Value)
                     Assert.Equal("09:00:00", f.DateTimePicker1.Text)
                     f.NumericUpDown1.Value = 5
                     f.DateTimePicker1.Value = f.DateTimePicker1.Value.Date.AddHours(9).AddMinutes(15)
                     Tikla(f.Label25)
                     ' Finds the saved record by the ID the form shows in TextBox2, so the check
                     ' covers the database and not only the grid.
                     Dim satir As DataRow = Dersler("Pazartesi").Select("ID = " & f.TextBox2.Text)(0)
                     Assert.Equal(5, satir("DERS"))
                     Assert.Equal(New TimeSpan(9, 15, 0), CDate(satir("OGSAAT")).TimeOfDay)
                     ' Cells 2 and 3 hold lesson number and start time, and they must show the
                     ' edited values at once.
                     Assert.Equal(5D, f.DataGridView1.Rows(1).Cells(2).Value)
                     Assert.Equal("09:15:00", f.DataGridView1.Rows(1).Cells(3).Value)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Bir_satir_bir_gun_ve_tumu_onayla_silinir_bos_tablo_uyarir()
        Calistir(AddressOf Pazartesi_iki_ders,
                 Sub(f)
                     ' Yes confirms the single-row delete and OK closes the success notice. The
                     ' grid then holds Pazartesi 2 and Sali 1.
                     Yanitla(Dugme(DialogResult.Yes), Dugme(DialogResult.OK))
                     f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(1)
                     Tikla(f.Label26)
                     Assert.Equal(1, Dersler("Pazartesi").Rows.Count)
                     Assert.Equal(2, f.DataGridView1.Rows.Count)

                     Yanitla(Dugme(DialogResult.No))
                     f.DataGridView1.CurrentCell = f.DataGridView1.Rows(1).Cells(1)
                     Tikla(f.Label27)
                     Assert.Equal(1, Dersler("Sali").Rows.Count)

                     Yanitla(Dugme(DialogResult.Yes), Dugme(DialogResult.OK))
                     f.DataGridView1.CurrentCell = f.DataGridView1.Rows(1).Cells(1)
                     Tikla(f.Label27)
                     Assert.Equal(0, Dersler("Sali").Rows.Count)
                     Assert.Equal(1, Dersler("Pazartesi").Rows.Count)

                     ' Three answers are queued, but the delete-all uses only Yes and one OK. The
                     ' spare OK closes the warning that Label26 raises on the now empty table.
                     Yanitla(Dugme(DialogResult.Yes), Dugme(DialogResult.OK), Dugme(DialogResult.OK))
                     f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(1)
                     Tikla(f.Label28)
                     Assert.Equal(0, Dersler("Pazartesi").Rows.Count)
                     Assert.Equal(0, f.DataGridView1.Rows.Count)
                     Tikla(f.Label26)
                     ' One confirmation-and-success pair for each confirmed delete, a lone
                     ' confirmation for the declined one, then the empty-table warning.
                     Assert.Equal({"Silme Onayi", "Islem Basarili", "Silme Onayi", "Silme Onayi", "Islem Basarili", "Silme Onayi", "Islem Basarili", "UYARI"}, Basliklar)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Gun_isaretli_gunlere_kopyalanir_kaynak_hedef_olamaz()
        Calistir(AddressOf Pazartesi_iki_ders,
                 Sub(f)
                     ' With CheckBox5 checked, the same-source-and-target warning blocks the whole
                     ' copy, so Cuma receives nothing although it is also checked.
                     f.CheckBox5.Checked = True
                     f.CheckBox9.Checked = True
                     Yanitla(Dugme(DialogResult.OK))
                     Tikla(f.Label29)
                     Assert.Equal({"Kaynak-Hedef Ayni"}, Basliklar)
                     Assert.Equal(0, Dersler("Cuma").Rows.Count)

                     f.CheckBox5.Checked = False
                     f.CheckBox6.Checked = True
                     Yanitla(Dugme(DialogResult.OK))
                     Tikla(f.Label29)
                     Dim sali As DataTable = Dersler("Sali")
                     ' Sali ends with two rows, not three, so the copy replaces the target day's
                     ' lessons; lesson 2 keeps its 09:00 start.
                     Assert.Equal(2, sali.Rows.Count)
                     Assert.Equal(2, Dersler("Cuma").Rows.Count)
                     Assert.Equal(New TimeSpan(9, 0, 0), CDate(sali.Select("DERS = 2")(0)("OGSAAT")).TimeOfDay)
                     Assert.Equal(6, f.DataGridView1.Rows.Count)
                 End Sub)
    End Sub

    ''' <summary>
    ''' Uses the default Form2 instance. Kapat clears default instances after each test, so every
    ''' call fills a fresh form. The flag picks ComboBox3's first or second entry: the two plan
    ''' tests below tie these to one shared break length, or to per-break lengths entered in Form3.
    ''' </summary>
    Private Shared Function Plan_formu(ByVal ayni_teneffus As Boolean) As zil.Form2
        Dim plan As zil.Form2 = zil.My.MyProject.Forms.Form2
        plan.Show()
        plan.ComboBox1.SelectedIndex = 0
        plan.ComboBox2.SelectedIndex = 1
        plan.NumericUpDown1.Value = 2
        plan.NumericUpDown3.Value = 2
        plan.NumericUpDown2.Value = 60
        plan.NumericUpDown4.Value = 10
        plan.NumericUpDown5.Value = 40
        plan.NumericUpDown6.Value = 10
        plan.DateTimePicker1.Value = Today.AddHours(8).AddMinutes(30)
        plan.ComboBox3.SelectedIndex = If(ayni_teneffus, 0, 1)
        Return plan
    End Function

    Private Shared Function Baslangiclar(ByVal gun As String) As String()
        ' The day's start times, ordered by lesson number and formatted HH:mm.
        Return Dersler(gun).Select("", "DERS").Select(Function(r) CDate(r("OGSAAT")).ToString("HH:mm")).ToArray()
    End Function

    <Fact>
    Public Sub Plan_ayni_teneffusle_yazilir()
        Calistir(Sub(f)
                     Yanitla(Dugme(DialogResult.Yes), Dugme(DialogResult.OK))
                     Plan_formu(True).Button1.PerformClick()
                     ' Starts run 08:30, 09:20, 11:00, 11:50, which is gaps of 50, 100 and 50
                     ' minutes. Both days get the same plan, hence eight grid rows.
                     Assert.Equal({"08:30", "09:20", "11:00", "11:50"}, Baslangiclar("Pazartesi"))
                     Assert.Equal({"08:30", "09:20", "11:00", "11:50"}, Baslangiclar("Sali"))
                     Assert.Equal(8, f.DataGridView1.Rows.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Plan_her_teneffus_Form3_ile_ayri_yazilir()
        Calistir(Sub(f)
                     Dim satirlar As Integer
                     Yanitla(Dugme(DialogResult.Yes),
                             Sub(p)
                                 Dim teneffusler As zil.Form3 = p
                                 satirlar = teneffusler.DataGridView1.Rows.Count
                                 teneffusler.DataGridView1.Rows(0).Cells(1).Value = 20
                                 teneffusler.Button1.PerformClick()
                             End Sub,
                             Dugme(DialogResult.OK))
                     Plan_formu(False).Button1.PerformClick()
                     Assert.Equal(3, satirlar)
                     ' There are three break rows for four lessons. The 20 widens the first gap
                     ' from 50 to 60 minutes and shifts every later start by ten.
                     Assert.Equal({"08:30", "09:30", "11:10", "12:00"}, Baslangiclar("Pazartesi"))
                     Assert.Equal(8, f.DataGridView1.Rows.Count)
                 End Sub)
    End Sub
End Class
