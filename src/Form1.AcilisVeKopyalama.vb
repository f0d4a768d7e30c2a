Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads. It sets the two track bars from the players' volumes and
    ''' reads settings from the first DERSANE row. It then rebuilds every sound list from SES, one
    ''' type at a time, and starts the one-second timer. The first-row reads assume DERSANE holds at
    ''' least one row.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MarsCaliyormu = False
        ' TrackBar1 is paired with Player2 and TrackBar2 with Player, which is the reverse of what
        ' the numbering suggests. Keep this pairing when changing either control.
        TrackBar1.Value = Player2.settings.volume
        TrackBar2.Value = Player.settings.volume
        SesKapat()
        Me.DERSANETableAdapter.Fill(Me.DatabaseDataSet.DERSANE) 'ders dilimlerini yükle
        ' Columns 10 and 11 of the first DERSANE row seed the two numeric boxes. A NumericUpDown
        ' only accepts a Value between its Minimum and Maximum, so the stored numbers must fit
        ' those ranges.
        NumericUpDown2.Value = Me.DERSANEDataGridView.Rows(0).Cells(10).Value
        NumericUpDown3.Value = Me.DERSANEDataGridView.Rows(0).Cells(11).Value
        ' Only the exact string "E" in column 8 checks CheckBox12. Any other value leaves it
        ' unchecked.
        If Me.DERSANEDataGridView.Rows(0).Cells(8).Value = "E" Then
            CheckBox12.Checked = True
        Else
            CheckBox12.Checked = False
        End If
        ' Each sound group follows the same pattern: clear its display grid, reload SES for one
        ' type, then copy column 3 of every row into the grid and, for the three bell types, into
        ' a combo box. SESDataGridView is shared by every type, so each block must finish reading
        ' it before the next TipeGoreSec call changes what it shows.
        DataGridView4.Rows.Clear()
        Me.SESTableAdapter.TipeGoreSec(Me.DatabaseDataSet.SES, "ZIL_A")
        If SESDataGridView.Rows.Count > 0 Then

            Dim zil As String
            For i As Integer = 0 To SESDataGridView.Rows.Count - 1
                zil = SESDataGridView.Rows(i).Cells(3).Value
                ComboBox4.Items.Add(zil)
                DataGridView4.Rows.Add(New Object() {zil}) ' Form Sesi a combobox ı yükle
            Next
            ' The index is set only inside the count check, so a combo box with no rows for its
            ' type is left with no selection.
            ComboBox4.SelectedIndex = 0
        End If
        DataGridView7.Rows.Clear()
        Me.SESTableAdapter.TipeGoreSec(Me.DatabaseDataSet.SES, "ZIL_B")
        If SESDataGridView.Rows.Count > 0 Then
            Dim zil As String
            For i As Integer = 0 To SESDataGridView.Rows.Count - 1
                zil = SESDataGridView.Rows(i).Cells(3).Value
                ComboBox1.Items.Add(zil)
                DataGridView7.Rows.Add(New Object() {zil}) ' Form e b combobox ı yükle
            Next
            ComboBox1.SelectedIndex = 0
        End If
        DataGridView8.Rows.Clear()
        Me.SESTableAdapter.TipeGoreSec(Me.DatabaseDataSet.SES, "ZIL_C")
        If SESDataGridView.Rows.Count > 0 Then
            Dim zil As String
            For i As Integer = 0 To SESDataGridView.Rows.Count - 1
                zil = SESDataGridView.Rows(i).Cells(3).Value
                ComboBox2.Items.Add(zil)
                DataGridView8.Rows.Add(New Object() {zil}) ' Form e c combobox ı yükle
            Next
            ComboBox2.SelectedIndex = 0
        End If
        ' MELODI and ANONS rows go only into their grids. Unlike the bell types, they get no combo
        ' box.
        DataGridView3.Rows.Clear()
        Me.SESTableAdapter.TipeGoreSec(Me.DatabaseDataSet.SES, "MELODI")
        If SESDataGridView.Rows.Count > 0 Then
            Dim zil As String
            For i As Integer = 0 To SESDataGridView.Rows.Count - 1
                zil = SESDataGridView.Rows(i).Cells(3).Value
                DataGridView3.Rows.Add(New Object() {zil}) ' Listboxı loadolduktan sonra yükle
            Next
        End If
        DataGridView6.Rows.Clear()
        Me.SESTableAdapter.TipeGoreSec(Me.DatabaseDataSet.SES, "ANONS")
        If SESDataGridView.Rows.Count > 0 Then
            Dim zil As String
            For i As Integer = 0 To SESDataGridView.Rows.Count - 1
                zil = SESDataGridView.Rows(i).Cells(3).Value
                DataGridView6.Rows.Add(New Object() {zil}) ' Form anons ok combobox ı loadolduktan sonra yükle
            Next
        End If
        ' These calls come after all sound lists and the DERSANE settings are loaded, so they run
        ' against fully filled grids.
        MelodiListesiniGuncelle()
        SiradakiniBul()
        ' Interval is assigned straight after Start. From then on Timer1 ticks once per second.
        Timer1.Start()
        Timer1.Interval = 1000
        Saat_Doldur()
        RadioButton1.Checked = True
        Label4.Text = "" 'ilk açılışta silinir bir daha çağırıldığında sıradaki.baslamasaati
        Panel8.Visible = False
        ExcelBekle.Visible = False
        ' Player2 repeats whatever media it is given until it is stopped.
        Player2.settings.setMode("Loop", True)
        ' DataGridView2 columns 2 to 4 hold the full path, the name without extension and the
        ' extension (see TextBox4_TextChanged). They are hidden, so only the tick box and the file
        ' name show.
        Me.DataGridView2.Columns(2).Visible = False
        Me.DataGridView2.Columns(3).Visible = False
        Me.DataGridView2.Columns(4).Visible = False

        ' DayOfWeek runs from Sunday = 0 to Saturday = 6, and each value picks the day string that
        ' program_kopyala also uses. For example, a Wednesday gives 3 and "Carsamba".
        Dim HaftaninGunu As Integer = Today.DayOfWeek
        Dim gun As String
        If HaftaninGunu = 0 Then gun = "Pazar"
        If HaftaninGunu = 1 Then gun = "Pazartesi"
        If HaftaninGunu = 2 Then gun = "Sali"
        If HaftaninGunu = 3 Then gun = "Carsamba"
        If HaftaninGunu = 4 Then gun = "Persembe"
        If HaftaninGunu = 5 Then gun = "Cuma"
        If HaftaninGunu = 6 Then gun = "Cumartesi"
        Label41.Text = Today.Date & " " & gun
    End Sub
    ''' <summary>
    ''' Draws three nested one-pixel frames, black on the outside. Each frame is inset by one pixel:
    ''' on a 400-pixel-wide form they start at x 0, 1 and 2 with widths 399, 397 and 395, so their
    ''' right edges fall at 399, 398 and 397.
    ''' </summary>
    Private Sub Form1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Black, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.MidnightBlue, 1, 1, Me.Width - 3, Me.Height - 3)
        e.Graphics.DrawRectangle(Pens.RoyalBlue, 2, 2, Me.Width - 5, Me.Height - 5)
    End Sub

    ''' <summary>
    ''' Kontrol is set only here. Shown fires after Load has completed, when the form is first
    ''' displayed.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Kontrol = True
    End Sub
    Private Sub DataGridView1_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Yana_Tasi()
    End Sub

    ''' <summary>
    ''' Copies the source day's lesson rows onto every checked target day. It first stops with a
    ''' message if DataGridView1 is empty, no target is checked, the source day has no rows, or the
    ''' source is also a target. It always returns 1, so callers cannot tell success from refusal by
    ''' the return value.
    ''' </summary>
    Function program_kopyala()
        If Me.DataGridView1.Rows.Count = 0 Then
            MsgBox("Kopyalanacak Hicbir Bilgi Bulunamadi")
            Return (1)
        End If
        If CheckBox5.Checked = False And CheckBox6.Checked = False And CheckBox7.Checked = False And _
            CheckBox8.Checked = False And CheckBox9.Checked = False And _
            CheckBox10.Checked = False And CheckBox11.Checked = False Then
            MsgBox("Bilgileri Kopyalamak Amaciyla Hicbir HEDEF GUN Belirlememissiniz", , "Hedef Yok")
            Return (1)
        End If
        ' RadioButton1 to RadioButton7 choose the source day from Pazartesi to Pazar. CheckBox5 to
        ' CheckBox11 choose targets in the same order. For example, RadioButton3 with CheckBox7
        ' both mean Carsamba and is refused below.
        Dim kaynak_gun As String : Dim bulundu As Boolean = False
        If RadioButton1.Checked = True Then kaynak_gun = "Pazartesi"
        If RadioButton2.Checked = True Then kaynak_gun = "Sali"
        If RadioButton3.Checked = True Then kaynak_gun = "Carsamba"
        If RadioButton4.Checked = True Then kaynak_gun = "Persembe"
        If RadioButton5.Checked = True Then kaynak_gun = "Cuma"
        If RadioButton6.Checked = True Then kaynak_gun = "Cumartesi"
        If RadioButton7.Checked = True Then kaynak_gun = "Pazar"
        ' Column 1 of DataGridView1 is compared to the source day name by exact string match. One
        ' matching row is enough.
        For i As Integer = 0 To Me.DataGridView1.Rows.Count - 1
            If Me.DataGridView1.Rows(i).Cells(1).Value = kaynak_gun Then bulundu = True
        Next
        If bulundu = False Then
            MsgBox("Kaynak Gun Olarak Sectiginiz " & kaynak_gun & " Gunune Ait Tabloda Herhangi Bir Bilgi Bulunamadi", , "Kaynak Gun Yok")
            Return (1)
        End If
        ' Each of these checks compares a target box against the radio button for the same day.
        ' The first clash found returns before any database change.
        If CheckBox5.Checked = True And RadioButton1.Checked = True Then
            MsgBox("Pazartesi Gununu, Hem Kaynak, Hem de Hedef Gun Olarak Belirlemissiniz. Ayni Gunun Mukerrer Kaydi Olusturulamaz", , "Kaynak-Hedef Ayni")
            Return (1)
        End If
        If CheckBox6.Checked = True And RadioButton2.Checked = True Then
            MsgBox("Sali Gununu, Hem Kaynak, Hem de Hedef Gun Olarak Belirlemissiniz. Ayni Gunun Mukerrer Kaydi Olusturulamaz", , "Kaynak-Hedef Ayni")
            Return (1)
        End If
        If CheckBox7.Checked = True And RadioButton3.Checked = True Then
            MsgBox("Carsamba Gununu, Hem Kaynak, Hem de Hedef Gun Olarak Belirlemissiniz. Ayni Gunun Mukerrer Kaydi Olusturulamaz", , "Kaynak-Hedef Ayni")
            Return (1)
        End If
        If CheckBox8.Checked = True And RadioButton4.Checked = True Then
            MsgBox("Persembe Gununu, Hem Kaynak, Hem de Hedef Gun Olarak Belirlemissiniz. Ayni Gunun Mukerrer Kaydi Olusturulamaz", , "Kaynak-Hedef Ayni")
            Return (1)
        End If
        If CheckBox9.Checked = True And RadioButton5.Checked = True Then
            MsgBox("Cuma Gununu, Hem Kaynak, Hem de Hedef Gun Olarak Belirlemissiniz. Ayni Gunun Mukerrer Kaydi Olusturulamaz", , "Kaynak-Hedef Ayni")
            Return (1)
        End If
        If CheckBox10.Checked = True And RadioButton6.Checked = True Then
            MsgBox("Cumartesi Gununu, Hem Kaynak, Hem de Hedef Gun Olarak Belirlemissiniz. Ayni Gunun Mukerrer Kaydi Olusturulamaz", , "Kaynak-Hedef Ayni")
            Return (1)
        End If
        If CheckBox11.Checked = True And RadioButton7.Checked = True Then
            MsgBox("Pazar Gununu, Hem Kaynak, Hem de Hedef Gun Olarak Belirlemissiniz. Ayni Gunun Mukerrer Kaydi Olusturulamaz", , "Kaynak-Hedef Ayni")
            Return (1)
        End If
        ' The source rows are fetched by GuneGoreBul and then read back through DERSDataGridView.
        ' If none come back, nothing is deleted or inserted, no message is shown, and the function
        ' still returns 1.
        Me.DERSTableAdapter.GuneGoreBul(Me.DatabaseDataSet.DERS, kaynak_gun)
        If Me.DERSDataGridView.Rows.Count > 0 Then
            If CheckBox5.Checked = True Then
                ' The target day's rows are removed before inserting, so a copy replaces that day
                ' instead of appending to it. Running the same copy twice therefore leaves one set
                ' of rows, not two. Columns 2 to 8 are copied as they are, and the day value is
                ' replaced by the target name.
                Me.DERSTableAdapter.GuneGoreSil("Pazartesi")
                For i As Integer = 0 To Me.DERSDataGridView.Rows.Count - 1
                    Me.DERSTableAdapter.Insert("Pazartesi", Me.DERSDataGridView.Rows(i).Cells(2).Value, _
                                          Me.DERSDataGridView.Rows(i).Cells(3).Value, _
                                               Me.DERSDataGridView.Rows(i).Cells(4).Value, _
                                                Me.DERSDataGridView.Rows(i).Cells(5).Value, _
                                                Me.DERSDataGridView.Rows(i).Cells(6).Value, _
                                                Me.DERSDataGridView.Rows(i).Cells(7).Value, _
                                                Me.DERSDataGridView.Rows(i).Cells(8).Value)
                Next
            End If
            If CheckBox6.Checked = True Then
                Me.DERSTableAdapter.GuneGoreSil("Sali")
                For i As Integer = 0 To Me.DERSDataGridView.Rows.Count - 1
                    Me.DERSTableAdapter.Insert("Sali", Me.DERSDataGridView.Rows(i).Cells(2).Value, _
                                          Me.DERSDataGridView.Rows(i).Cells(3).Value, _
                                          Me.DERSDataGridView.Rows(i).Cells(4).Value, _
                                          Me.DERSDataGridView.Rows(i).Cells(5).Value, _
                                          Me.DERSDataGridView.Rows(i).Cells(6).Value, _
                                          Me.DERSDataGridView.Rows(i).Cells(7).Value, _
                                          Me.DERSDataGridView.Rows(i).Cells(8).Value)
                Next
            End If
            If CheckBox7.Checked = True Then
                Me.DERSTableAdapter.GuneGoreSil("Carsamba")
                For i As Integer = 0 To Me.DERSDataGridView.Rows.Count - 1
                    Me.DERSTableAdapter.Insert("Carsamba", Me.DERSDataGridView.Rows(i).Cells(2).Value, _
                                               Me.DERSDataGridView.Rows(i).Cells(3).Value, _
                                               Me.DERSDataGridView.Rows(i).Cells(4).Value, _
                                               Me.DERSDataGridView.Rows(i).Cells(5).Value, _
                                               Me.DERSDataGridView.Rows(i).Cells(6).Value, _
                                               Me.DERSDataGridView.Rows(i).Cells(7).Value, _
                                               Me.DERSDataGridView.Rows(i).Cells(8).Value)
                Next
            End If
            If CheckBox8.Checked = True Then
                Me.DERSTableAdapter.GuneGoreSil("Persembe")
                For i As Integer = 0 To Me.DERSDataGridView.Rows.Count - 1
                    Me.DERSTableAdapter.Insert("Persembe", Me.DERSDataGridView.Rows(i).Cells(2).Value, _
                                               Me.DERSDataGridView.Rows(i).Cells(3).Value, _
                                                Me.DERSDataGridView.Rows(i).Cells(4).Value, _
                                                 Me.DERSDataGridView.Rows(i).Cells(5).Value, _
                                                  Me.DERSDataGridView.Rows(i).Cells(6).Value, _
                                                    Me.DERSDataGridView.Rows(i).Cells(7).Value, _
                                                     Me.DERSDataGridView.Rows(i).Cells(8).Value)
                Next
            End If
            If CheckBox9.Checked = True Then
                Me.DERSTableAdapter.GuneGoreSil("Cuma")
                For i As Integer = 0 To Me.DERSDataGridView.Rows.Count - 1
                    Me.DERSTableAdapter.Insert("Cuma", Me.DERSDataGridView.Rows(i).Cells(2).Value, _
                                              Me.DERSDataGridView.Rows(i).Cells(3).Value, _
                                               Me.DERSDataGridView.Rows(i).Cells(4).Value, _
                                                Me.DERSDataGridView.Rows(i).Cells(5).Value, _
                                                 Me.DERSDataGridView.Rows(i).Cells(6).Value, _
                                                  Me.DERSDataGridView.Rows(i).Cells(7).Value, _
                                                   Me.DERSDataGridView.Rows(i).Cells(8).Value)
                Next
            End If
            If CheckBox10.Checked = True Then
                Me.DERSTableAdapter.GuneGoreSil("Cumartesi")
                For i As Integer = 0 To Me.DERSDataGridView.Rows.Count - 1
                    Me.DERSTableAdapter.Insert("Cumartesi", Me.DERSDataGridView.Rows(i).Cells(2).Value, _
                                               Me.DERSDataGridView.Rows(i).Cells(3).Value, _
                                                Me.DERSDataGridView.Rows(i).Cells(4).Value, _
                                                 Me.DERSDataGridView.Rows(i).Cells(5).Value, _
                                                  Me.DERSDataGridView.Rows(i).Cells(6).Value, _
                                                   Me.DERSDataGridView.Rows(i).Cells(7).Value, _
                                                    Me.DERSDataGridView.Rows(i).Cells(8).Value)
                Next
            End If
            If CheckBox11.Checked = True Then
                Me.DERSTableAdapter.GuneGoreSil("Pazar")
                For i As Integer = 0 To Me.DERSDataGridView.Rows.Count - 1
                    Me.DERSTableAdapter.Insert("Pazar", Me.DERSDataGridView.Rows(i).Cells(2).Value, _
                                               Me.DERSDataGridView.Rows(i).Cells(3).Value, _
                                                Me.DERSDataGridView.Rows(i).Cells(4).Value, _
                                                 Me.DERSDataGridView.Rows(i).Cells(5).Value, _
                                                  Me.DERSDataGridView.Rows(i).Cells(6).Value, _
                                                   Me.DERSDataGridView.Rows(i).Cells(7).Value, _
                                                    Me.DERSDataGridView.Rows(i).Cells(8).Value)
                Next
            End If
            ' These run once after all target days are written, so the schedule display and the
            ' next-slot search both see the new rows.
            Saat_Doldur()
            SiradakiniBul()
            MsgBox("Tum Bilgiler Basariyla Kopyalandi", , "Islem Basarili")
        End If
        Return (1)
    End Function
    ''' <summary>
    ''' Copies each ticked file in DataGridView2 into the MELODI folder under its own file name,
    ''' then records it in SES as MELODI and adds it to DataGridView3. Each row sits in its own Try,
    ''' so a failed copy skips that row's insert and grid entry, and is reported, while the loop
    ''' goes on. CopyFile without overwrite raises an error when the target name already exists, so
    ''' such a file is left out.
    ''' </summary>
    Function melodilere_ekle()
        If Me.DataGridView2.Rows.Count = 0 Then
            Return (1)
        End If
        Dim i As Integer
        ' The folder is taken from the process's current directory, and Windows file calls accept
        ' "/" as a path separator.
        Dim hedef_yol As String = My.Computer.FileSystem.CurrentDirectory & "/MELODI/"
        For i = 0 To Me.DataGridView2.Rows.Count - 1
            ' Column 0 holds a Boolean tick. TextBox4_TextChanged sets it to False and the cell
            ' click handler toggles it.
            If Me.DataGridView2.Rows(i).Cells(0).Value = True Then
                Try
                    My.Computer.FileSystem.CopyFile(DataGridView2.Rows(i).Cells(2).Value, hedef_yol & DataGridView2.Rows(i).Cells(1).Value)
                    Me.SESTableAdapter.Insert("MELODI", "-", DataGridView2.Rows(i).Cells(1).Value)
                    Me.DataGridView3.Rows.Add(New Object() {DataGridView2.Rows(i).Cells(1).Value})
                Catch ex As Exception
                    MsgBox(DataGridView2.Rows(i).Cells(1).Value & " Adli Dosya Eklenemedi. HATA DETAYLARI:" & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly, "Hata Olustu")
                End Try
            End If
        Next
        MelodiListesiniGuncelle()
        Return (1)
    End Function
    ''' <summary>
    ''' Imports ticked files into the ZIL folder, renaming any that would clash. tur "a", "b" or "c"
    ''' selects ZIL_A, ZIL_B or ZIL_C together with DataGridView4, 7 or 8. Any other character
    ''' copies the file but records it nowhere. A row whose copy or insert fails is reported.
    ''' </summary>
    Function zillere_ekle(ByVal tur As Char)
        If Me.DataGridView2.Rows.Count = 0 Then
            Return (1)
        End If
        Dim i As Integer
        Dim hedef_yol As String = My.Computer.FileSystem.CurrentDirectory & "/ZIL/"
        For i = 0 To Me.DataGridView2.Rows.Count - 1
            If Me.DataGridView2.Rows(i).Cells(0).Value = True Then
                Try
                    ' The loop starts from the name without extension (column 3). While that name
                    ' plus the extension (column 4, which includes the dot) exists in ZIL, it
                    ' tries the original name followed by a counter from 1 upward. For example, if
                    ' zil.mp3 and zil1.mp3 exist, the tries go zil, zil1, zil2, and zil2.mp3 is
                    ' chosen.
                    Dim diskieleme As String, ismi As String, uzanti As String, yenisim As Integer, KopyalamaTamam As Boolean
                    diskieleme = DataGridView2.Rows(i).Cells(3).Value
                    ismi = DataGridView2.Rows(i).Cells(3).Value
                    uzanti = DataGridView2.Rows(i).Cells(4).Value
                    KopyalamaTamam = False : yenisim = 1
                    While KopyalamaTamam = False
                        If My.Computer.FileSystem.FileExists(hedef_yol & diskieleme & uzanti) = True Then
                            diskieleme = ismi & yenisim
                            yenisim = yenisim + 1
                        Else
                            KopyalamaTamam = True
                        End If
                    End While
                    ' ismi now holds the final file name with extension, so the name stored in SES
                    ' and shown in the grid matches the file on disk.
                    ismi = diskieleme & uzanti
                    My.Computer.FileSystem.CopyFile(DataGridView2.Rows(i).Cells(2).Value, hedef_yol & ismi)
                    ' Only one of the three branches can match.
                    If tur = "a" Then
                        Me.SESTableAdapter.Insert("ZIL_A", "-", ismi)
                        DataGridView4.Rows.Add(New Object() {ismi})
                    End If
                    If tur = "b" Then
                        Me.SESTableAdapter.Insert("ZIL_B", "-", ismi)
                        Me.DataGridView7.Rows.Add(New Object() {ismi})
                    End If
                    If tur = "c" Then
                        Me.SESTableAdapter.Insert("ZIL_C", "-", ismi)
                        Me.DataGridView8.Rows.Add(New Object() {ismi})
                    End If
                Catch ex As Exception
                    MsgBox(DataGridView2.Rows(i).Cells(1).Value & " Adli Dosya Eklenemedi. HATA DETAYLARI:" & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly, "Hata Olustu")
                End Try
            End If
        Next
        Return (1)
    End Function
    ''' <summary>
    ''' Lets the user pick a source folder. Reset clears the last settings before the dialog is set
    ''' up again. Choosing OK writes the path into TextBox4, and its TextChanged handler then fills
    ''' the file list. Any exception from the dialog is ignored.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Try
            With FolderBrowserDialog1
                .Reset()
                .Description = "Muzik Dosyalarinizin Bulundugu Klasoru Secin"
                .SelectedPath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyComputer)
                Dim dr As DialogResult = .ShowDialog
                If dr = Windows.Forms.DialogResult.OK Then
                    TextBox4.Text = .SelectedPath
                End If
                .Dispose()
            End With
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds DataGridView2 from the folder path in TextBox4. Files are listed from the top level
    ''' only, grouped mp3, then mid, then wav. Each row is: unticked, file name, full path, name
    ''' without extension, extension with dot. For example, D:\Sesler\zil.mp3 gives {False,
    ''' "zil.mp3", "D:\Sesler\zil.mp3", "zil", ".mp3"}. In .NET a three-letter extension pattern
    ''' also matches longer extensions that begin with those letters.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Me.DataGridView2.Rows.Clear()
        Dim izinverilenuzant As String = "mp3 mid wav"
        Dim dosya_ismi As String, dosya_uzantisi As String, dosya_ismi_noextension As String
        ' A text box holding only spaces leaves the grid empty and does not search anything.
        If Len(Trim(TextBox4.Text)) > 0 Then
            Dim dosyalar() As String, dosya_yolu_mp3, dosya_yolu_mid, dosya_yolu_wav As String
            dosyalar = IO.Directory.GetFiles(Me.TextBox4.Text, "*.mp3")
            For Each dosya_yolu_mp3 In dosyalar
                dosya_ismi = System.IO.Path.GetFileName(dosya_yolu_mp3)
                dosya_uzantisi = System.IO.Path.GetExtension(dosya_yolu_mp3)
                dosya_ismi_noextension = System.IO.Path.GetFileNameWithoutExtension(dosya_yolu_mp3)
                Me.DataGridView2.Rows.Add(New Object() {False, dosya_ismi, dosya_yolu_mp3, dosya_ismi_noextension, dosya_uzantisi})
            Next
            dosyalar = IO.Directory.GetFiles(Me.TextBox4.Text, "*.mid")
            For Each dosya_yolu_mid In dosyalar
                dosya_ismi = System.IO.Path.GetFileName(dosya_yolu_mid)
                dosya_uzantisi = System.IO.Path.GetExtension(dosya_yolu_mid)
                dosya_ismi_noextension = System.IO.Path.GetFileNameWithoutExtension(dosya_yolu_mid)
                Me.DataGridView2.Rows.Add(New Object() {False, dosya_ismi, dosya_yolu_mid, dosya_ismi_noextension, dosya_uzantisi})
            Next
            dosyalar = IO.Directory.GetFiles(Me.TextBox4.Text, "*.wav")
            For Each dosya_yolu_wav In dosyalar
                dosya_ismi = System.IO.Path.GetFileName(dosya_yolu_wav)
                dosya_uzantisi = System.IO.Path.GetExtension(dosya_yolu_wav)
                dosya_ismi_noextension = System.IO.Path.GetFileNameWithoutExtension(dosya_yolu_wav)
                Me.DataGridView2.Rows.Add(New Object() {False, dosya_ismi, dosya_yolu_wav, dosya_ismi_noextension, dosya_uzantisi})
            Next
        End If
    End Sub
    ''' <summary>
    ''' Clicking a cell's content toggles the tick on the current row. A ticked row has columns 0
    ''' and 1 painted SecAnaRenk and SecAltRenk, and an unticked row goes back to Color.Empty, which
    ''' restores the grid's default look.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        If Me.DataGridView2.CurrentRow.Cells(0).Value = True Then
            Me.DataGridView2.CurrentRow.Cells(0).Value = False
            Me.DataGridView2.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            Me.DataGridView2.CurrentRow.Cells(1).Style.BackColor = Color.Empty
        Else
            Me.DataGridView2.CurrentRow.Cells(0).Value = True
            Me.DataGridView2.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            Me.DataGridView2.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
        End If
    End Sub
    ''' <summary>
    ''' Selection is cleared on every change so no row is highlighted. The tick colours are
    ''' therefore the only visible sign of which rows will be imported.
    ''' </summary>
    Private Sub DataGridView2_SelectionChanged(sender As Object, e As System.EventArgs) Handles DataGridView2.SelectionChanged
        Me.DataGridView2.ClearSelection()
    End Sub

End Class
