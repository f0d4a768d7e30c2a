' Gives each test its own run of the program on a single STA window thread. Calistir queues the
' work to that thread. The thread builds a new working folder and database, runs the seed, opens
' Form1 and runs the test body. It then disposes the forms and signals the waiting test thread. A
' polling timer answers dialogs: it pairs each newly visible modal form with the next queued
' answer and records its title. Tests run one at a time because they share this thread, the answer
' queue and the process's current directory.
Imports System.Data.Odbc
Imports System.IO
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on one window thread, as the program runs, in a new working folder with a
''' database made from the shipped schema; answers the dialogs that the program opens.
''' </summary>
Module Ortam

    ''' <summary>
    ''' Work items for the window thread, which runs them one at a time for the life of the process.
    ''' </summary>
    Private ReadOnly Isler As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly Yanitlar As New Queue(Of Action(Of Form))
    ''' <summary>
    ''' Dialogs already given an answer, so a form that is still visible while its answer is pending
    ''' is not answered twice.
    ''' </summary>
    Private ReadOnly Islenen As New HashSet(Of Form)
    ''' <summary>
    ''' Created by the first Yanitla, which runs on the window thread. Its ticks therefore arrive
    ''' whenever that thread pumps messages, including inside a modal dialog's loop.
    ''' </summary>
    Private WithEvents Yoklayici As Windows.Forms.Timer
    Public ReadOnly Basliklar As New List(Of String)

    Sub New()
        ' The thread is STA as Windows Forms requires. It is a background thread, so it does not
        ' keep the test process alive.
        Dim pencere As New Thread(Sub()
                                      For Each islem In Isler.GetConsumingEnumerable()
                                          islem()
                                      Next
                                  End Sub)
        pencere.SetApartmentState(ApartmentState.STA)
        pencere.IsBackground = True
        pencere.Start()
    End Sub

    ''' <summary>
    ''' Seeds the new folder's database, opens Form1 as the program does and runs the test on it.
    ''' </summary>
    Sub Calistir(ByVal tohum As Action, ByVal govde As Action(Of zil.Form1))
        Dim hata As Exception = Nothing
        Dim bitti As New ManualResetEventSlim
        Isler.Add(Sub()
                      Try
                          ' Hazirla runs before the seed, so seed inserts and relative file writes
                          ' land in the new folder and database.
                          Hazirla()
                          If tohum IsNot Nothing Then tohum()
                          govde(Ac())
                      Catch ex As Exception
                          hata = ex
                      Finally
                          ' Runs even when the body throws, so the next test never inherits forms,
                          ' a running timer or default instances.
                          Kapat()
                          bitti.Set()
                      End Try
                  End Sub)
        ' The test thread blocks until the window thread finishes. A failure is rethrown here with
        ' its original stack trace, so it is reported against this test.
        bitti.Wait()
        If hata IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(hata).Throw()
    End Sub

    Sub Calistir(ByVal govde As Action(Of zil.Form1))
        Calistir(Nothing, govde)
    End Sub

    Private Sub Hazirla()
        ' Every run gets a unique folder; once it becomes the current directory, relative paths
        ' such as ZIL/a.mp3 resolve inside it.
        Dim klasor As String = Path.Combine(Path.GetTempPath(), "zil-" & Guid.NewGuid().ToString("N"))
        For Each alt In {"ZIL", "MELODI", "ANONS", "SABIT"}
            Directory.CreateDirectory(Path.Combine(klasor, alt))
        Next
        Dim kaynak As String = AppDomain.CurrentDomain.BaseDirectory
        ' SABIT files come from the test output folder; the fixed-broadcast test plays from them.
        For Each dosya In Directory.GetFiles(Path.Combine(kaynak, "SABIT"))
            File.Copy(dosya, Path.Combine(klasor, "SABIT", Path.GetFileName(dosya)))
        Next
        Directory.SetCurrentDirectory(klasor)
        ' Opened after the directory change and with the program's own connection string, so the
        ' schema goes to the same database the program will open.
        Using baglanti As New OdbcConnection(zil.My.MySettings.Default.databaseConnectionString)
            baglanti.Open()
            ' schema.sql is split on semicolons and each piece runs alone. Blank pieces, such as
            ' the text after the last semicolon, are skipped.
            For Each komut In File.ReadAllText(Path.Combine(kaynak, "schema.sql")).Split(";"c)
                If komut.Trim() <> "" Then
                    Using islem As New OdbcCommand(komut, baglanti)
                        islem.ExecuteNonQuery()
                    End Using
                End If
            Next
        End Using
        ' Drops answers, titles and handled dialogs left by an earlier test.
        Yanitlar.Clear()
        Basliklar.Clear()
        Islenen.Clear()
    End Sub

    ''' <summary>
    ''' Opens the program's main form, its default instance, as the start does.
    ''' </summary>
    Function Ac() As zil.Form1
        Dim ana As zil.Form1 = zil.My.MyProject.Forms.Form1
        ana.Show()
        ' Lets Form1's Load and first layout finish before the body touches it.
        Application.DoEvents()
        Return ana
    End Function

    ''' <summary>
    ''' Disposes the forms without closing them, since closing Form1 ends the process, and the
    ''' tray icon, which Mono leaves out of the form's components.
    ''' </summary>
    Sub Kapat()
        ' Stopped first, so no tick posts an answer to a form being disposed.
        If Yoklayici IsNot Nothing Then Yoklayici.Stop()
        Dim formlar = zil.My.MyProject.Forms
        If formlar.m_Form1 IsNot Nothing Then formlar.m_Form1.ikon.Dispose()
        ' ToArray takes a snapshot because disposing a form removes it from OpenForms. Instances
        ' that were never created are Nothing and are skipped.
        For Each pencere As Form In {formlar.m_Form1, formlar.m_Form2, formlar.m_Form3}.Concat(Application.OpenForms.Cast(Of Form)()).ToArray()
            If pencere IsNot Nothing Then pencere.Dispose()
        Next
        ' With the default instances cleared, the next test's access creates new forms.
        zil.My.MyProject.Forms.Form1 = Nothing
        zil.My.MyProject.Forms.Form2 = Nothing
        zil.My.MyProject.Forms.Form3 = Nothing
        zil.My.MyProject.Forms.Form5 = Nothing
        zil.My.MyProject.Forms.Form6 = Nothing
    End Sub

    ''' <summary>
    ''' Each dialog that opens from now on gets the next of these answers, in order.
    ''' </summary>
    Sub Yanitla(ByVal ParamArray cevaplar() As Action(Of Form))
        For Each yanit In cevaplar
            Yanitlar.Enqueue(yanit)
        Next
        ' Created once and restarted by every call; it keeps polling until Kapat stops it.
        If Yoklayici Is Nothing Then Yoklayici = New Windows.Forms.Timer With {.Interval = 50}
        Yoklayici.Start()
    End Sub

    Function Dugme(ByVal sonuc As DialogResult) As Action(Of Form)
        ' Setting DialogResult on a modal form closes it with that result.
        Return Sub(f) f.DialogResult = sonuc
    End Function

    Function Yaz(ByVal metin As String) As Action(Of Form)
        Return Sub(f)
                   ' Fills the dialog's first TextBox and presses the button captioned OK. First
                   ' throws if either is absent.
                   f.Controls.OfType(Of TextBox)().First().Text = metin
                   f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
               End Sub
    End Function

    Private Sub Yoklayici_Tick(sender As Object, e As EventArgs) Handles Yoklayici.Tick
        ' Forgets hidden dialogs, so a reused instance can be answered again when it is shown
        ' again.
        Islenen.RemoveWhere(Function(f) Not f.Visible)
        For Each pencere As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            ' Only visible modal forms in Application.OpenForms are answered, so any dialog a test
            ' answers must appear there as a Form. With no queued answer, a dialog stays open.
            If pencere.Modal AndAlso pencere.Visible AndAlso Not Islenen.Contains(pencere) AndAlso Yanitlar.Count > 0 Then
                Islenen.Add(pencere)
                Basliklar.Add(pencere.Text)
                Dim yanit As Action(Of Form) = Yanitlar.Dequeue()
                Dim hedef As Form = pencere
                ' Posted rather than called, so the answer runs after this tick returns, inside
                ' the dialog's own message loop.
                hedef.BeginInvoke(New MethodInvoker(Sub() yanit(hedef)))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Raises a control's event as a user's action does (OnClick, OnScroll, ...).
    ''' </summary>
    Sub Tetikle(ByVal nesne As Object, ByVal olay As String, Optional ByVal bilgi As EventArgs = Nothing)
        ' Calls the named On* method by reflection, because setting a property does not raise
        ' user-driven events. EventArgs.Empty is passed when no arguments are given.
        nesne.GetType().GetMethod(olay, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(nesne, {If(bilgi, EventArgs.Empty)})
    End Sub

    Sub Tikla(ByVal kontrol As Control)
        Tetikle(kontrol, "OnClick")
    End Sub

    Function Alan(ByVal nesne As Object, ByVal ad As String) As Object
        ' Reads a non-public instance field by name, such as a form's private players.
        Return nesne.GetType().GetField(ad, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(nesne)
    End Function

    Sub Bekle(ByVal milisaniye As Integer)
        Dim son As Date = Now.AddMilliseconds(milisaniye)
        While Now < son
            ' Pumps messages so the form's timers and dialogs keep running; a bare Sleep would
            ' freeze them.
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    Function Bugun() As String
        ' DayOfWeek counts Sunday as 0, so index 0 is Pazar.
        Return {"Pazar", "Pazartesi", "Sali", "Carsamba", "Persembe", "Cuma", "Cumartesi"}(Today.DayOfWeek)
    End Function

    Sub BekleKadar(ByVal kosul As Func(Of Boolean), Optional ByVal milisaniye As Integer = 5000)
        Dim son As Date = Now.AddMilliseconds(milisaniye)
        ' Returns when the condition holds or the time runs out, without failing; callers assert
        ' afterwards.
        While Not kosul() AndAlso Now < son
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    Function Dersler(ByVal gun As String) As DataTable
        ' A new dataset on every call reads what the database holds now, independent of anything
        ' the form has loaded.
        Dim veri As New zil.databaseDataSet
        Call New zil.databaseDataSetTableAdapters.DERSTableAdapter().GuneGoreBul(veri.DERS, gun)
        Return veri.DERS
    End Function

    Function Sesler(ByVal tip As String) As List(Of String)
        Dim veri As New zil.databaseDataSet
        Call New zil.databaseDataSetTableAdapters.SESTableAdapter().TipeGoreSec(veri.SES, tip)
        Return veri.SES.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("DOSYA"))).ToList()
    End Function
End Module
